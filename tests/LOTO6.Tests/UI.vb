Imports System.Collections.Concurrent
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the tests' window work on one thread, as the program runs on its own: the default form
''' instances (My.Forms) belong to the thread that asks for them. Also starts Form1 on made-up
''' draws and answers the dialogs that a click opens.
''' </summary>
Public Module UI
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private worker As Thread
    Private ReadOnly pending As New List(Of System.Windows.Forms.Timer)

    Public ReadOnly Folder As String = Path.GetDirectoryName(GetType(UI).Assembly.Location)
    Public ReadOnly Data As String = Path.Combine(Folder, "data")

    Public Sub Run(ByVal action As Action)
        SyncLock work
            If worker Is Nothing Then
                worker = New Thread(Sub()
                                        For Each a As Action In work.GetConsumingEnumerable()
                                            a()
                                        Next
                                    End Sub)
                worker.SetApartmentState(ApartmentState.STA)
                worker.IsBackground = True
                worker.Start()
            End If
        End SyncLock
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim
        work.Add(Sub()
                     ' Answers that an earlier test left unused would answer this one's dialogs.
                     For Each t As System.Windows.Forms.Timer In pending
                         t.Dispose()
                     Next
                     pending.Clear()
                     Try
                         action()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     End Try
                     done.Set()
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' count draws, oldest first, each six distinct numbers ascending and a bonus, in the file
    ''' format of data\loto.dat.
    ''' </summary>
    Public Function Draws(ByVal count As Integer, Optional ByVal seed As Integer = 1) As String()
        Dim r As New Random(seed)
        Dim lines As New List(Of String) From {"回別,本数字1,本数字2,本数字3,本数字4,本数字5,本数字6,ボーナス数字"}
        For n As Integer = 1 To count
            Dim d As List(Of Integer) = Enumerable.Range(1, 43).OrderBy(Function(x) r.Next()).Take(7).ToList()
            Dim six As List(Of Integer) = d.Take(6).OrderBy(Function(x) x).ToList()
            six.Add(d(6))
            lines.Add(n & "," & String.Join(",", six.Select(Function(x) x.ToString("00"))))
        Next
        Return lines.ToArray()
    End Function

    ''' <summary>
    ''' Closes the running Form1 and opens a new one (its Load reads data\loto.dat) on these
    ''' draws, with no stored settings. Nothing passed means no data file at all.
    ''' </summary>
    Public Function Start(Optional ByVal lines() As String = Nothing, Optional ByVal keepSettings As Boolean = False) As LOTO6.Form1
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Global.LOTO6.My.MyProject.Forms.Form1 = Nothing
        Directory.CreateDirectory(Data)
        For Each f As String In Directory.GetFiles(Data)
            If Not keepSettings Then File.Delete(f)
        Next
        If lines IsNot Nothing Then File.WriteAllLines(Path.Combine(Data, "loto.dat"), lines, Encoding.GetEncoding(932))
        Dim main As LOTO6.Form1 = Global.LOTO6.My.MyProject.Forms.Form1
        main.Show()
        Return main
    End Function

    ''' <summary>
    ''' Hands the next modal dialog to reply, from a timer that runs inside the dialog's loop.
    ''' </summary>
    Public Function Answer(ByVal reply As Action(Of Form)) As System.Windows.Forms.Timer
        Dim t As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal)
                               If f IsNot Nothing Then
                                   t.Dispose()
                                   reply(f)
                               End If
                           End Sub
        t.Start()
        pending.Add(t)
        Return t
    End Function

    ''' <summary>
    ''' Answers a file dialog with this file name.
    ''' </summary>
    Public Sub AnswerFile(ByVal name As String)
        Answer(Sub(f)
                   Controls(f).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = name
                   f.AcceptButton.PerformClick()
               End Sub)
    End Sub

    ''' <summary>
    ''' Answers a message box with the button that gives this result, and keeps its text.
    ''' </summary>
    Public Function AnswerMessage(ByVal result As DialogResult) As StringBuilder
        Dim said As New StringBuilder
        Answer(Sub(f)
                   said.Append(f.Text & ":" & f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                   Controls(f).OfType(Of Button).First(Function(b) b.Text = result.ToString).PerformClick()
               End Sub)
        Return said
    End Function

    ''' <summary>
    ''' Starts a prediction run from Form1's own controls and waits for 予想計算 to finish.
    ''' </summary>
    Public Function Predict(ByVal f As LOTO6.Form1, ByVal mode As Integer, ByVal count As Integer) As LOTO6.予想計算
        f.ComboBox11.SelectedIndex = mode
        f.TextBox1.Text = count.ToString
        f.Button4.PerformClick()
        Dim p As LOTO6.予想計算 = Global.LOTO6.My.MyProject.Forms.予想計算
        WaitFor(Function() p.Label2.Text.StartsWith("計算時間"))
        Return p
    End Function

    Public Function Lines(ByVal box As ListBox) As String()
        Return box.Items.Cast(Of String).ToArray()
    End Function

    ''' <summary>
    ''' What the dialogs that action opens say (each answered OK), or "" when it opens none.
    ''' </summary>
    Public Function Said(ByVal action As Action) As String
        Dim text As New StringBuilder
        Dim t As System.Windows.Forms.Timer = Nothing
        Dim answer As Action(Of Form) = Sub(f)
                                            Dim field As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                            text.Append(f.Text & ":" & If(field Is Nothing, "", field.GetValue(f)) & ";")
                                            If f.AcceptButton IsNot Nothing Then f.AcceptButton.PerformClick() Else f.Close()
                                            t = UI.Answer(answer)
                                        End Sub
        t = UI.Answer(answer)
        action()
        t.Dispose()
        Return text.ToString
    End Function

    Public Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function

    ''' <summary>
    ''' Lets the window work go on until done says so, or fails after the given time.
    ''' </summary>
    Public Sub WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 60)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do Until done()
            If Date.Now > limit Then Throw New TimeoutException("waited " & seconds & " s")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub
End Module
