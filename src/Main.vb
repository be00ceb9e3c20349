' Declares the state kept by the Main window, a MaterialSkin MaterialForm: integer counters, a
' thread slot, string arrays and string fields.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Threading
Imports MaterialSkin
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.Win32

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits MaterialSkin.Controls.MaterialForm

    Dim iAT, n, defPage As Integer
    Dim t As Thread
    ''' <summary>
    ''' Both arrays are Nothing until assigned, so indexing or reading their Length before that
    ''' throws.
    ''' </summary>
    Dim cpu(), Arr() As String
    Dim battPer, resu, apkPath As String
    Dim inThisSelectedIndex As Boolean
    Dim time, sec, min, hor, tempBat As Integer

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

End Class
