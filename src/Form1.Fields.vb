Imports System.Windows.Forms


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These paths are built from GetAppPath() while the form is constructed, before New calls
    ''' InitializeComponent.
    ''' </summary>
    Public mpath As String = GetAppPath() & "\manual.htm"
    ''' <summary>
    ''' The data download overwrites the lotod and sav files.
    ''' </summary>
    Public lotod As String = GetAppPath() & "\data\loto.dat"
    Public loto2d As String = GetAppPath() & "\data\lotobak.dat"
    Public sav As String = GetAppPath() & "\data\save.dat"
    Public ini As String = GetAppPath() & "\data\settei.ini"
    Public ini2 As String = GetAppPath() & "\data\settei2.ini"

    Public kako(6, 100) As Integer
    ''' <summary>
    ''' CHBox, Tar and TrackBar have 49 slots, from 0 to 48. Label92_Click reads Tar for numbers 1
    ''' to 43.
    ''' </summary>
    Public CHBox(48) As Boolean
    Public Tar(48) As Integer
    Public Com(9) As Integer


    Public ysoukeisann As Boolean = False


    Public suisyou(43, 2) As Integer
    Public jisyutu(42, 5) As String
    Public osusume(42) As Integer
    Public rentaihyou(44, 43) As Integer
    Public syuukihyou(44, 1) As Integer
    Public jisyutuhyou(44, 43) As Integer
    Public renzokuhyou(44, 1) As Integer
    Public zensyutu(43, 1) As Integer
    Public hyou(1, 1) As Integer
    ''' <summary>
    ''' Verup is compared as a string with the version in the downloaded ver.dat and is also shown
    ''' in the about box.
    ''' </summary>
    Public Verup As String = "1.196"
    ''' <summary>
    ''' Label92_Click exports only when this file exists.
    ''' </summary>
    Public master As String = GetAppPath() & "\master.dll"
    Public saikakoCMB(4) As Integer
    Public CB1CH As Integer = 0


    Public TrackBar(48) As Integer
    Public osme2(5, 1) As Integer


    Public sec As Boolean = False

    Public kd(5) As Integer
    ''' <summary>
    ''' parset holds the five prize-class rates set by Button16_Click and read by Button11_Click.
    ''' </summary>
    Public parset(4) As Double
    Public LoadMost As Boolean = False
    ''' <summary>
    ''' endl reads err to enable or disable Button4 and B18.
    ''' </summary>
    Public err As Boolean = False

    Public sp(340) As System.Drawing.Size
    Public lp(340) As System.Drawing.Point
    ''' <summary>
    ''' The Boolean False and the number 0 are stored as the strings "False" and "0".
    ''' </summary>
    Public list3() As String = {False, 0}
    Public list4() As String = {False, 0}

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' 使用中のリソースをすべてクリーンアップします。
    ''' </summary>
    ''' <param name="disposing">マネージ リソースを破棄する場合は true を指定し、その他の場合は false を指定します。</param>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
