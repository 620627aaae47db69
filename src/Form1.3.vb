Imports System
Imports System.IO 'Streamクラスがある名前空間

Partial Public Class Form1

    Inherits System.Windows.Forms.Form

End Class
