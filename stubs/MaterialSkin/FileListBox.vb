' Stand-in for the VB6 compatibility library's file list box: the names of the files in a folder that match a pattern.
Imports System.Collections.Generic
Imports System.IO

Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class FileListBox
        Inherits ListBox

        Private folder As String = ""
        Private filter As String = "*.*"

        Public Property Path As String
            Get
                Return folder
            End Get
            Set(value As String)
                folder = If(value, "")
                Refresh()
            End Set
        End Property

        Public Property Pattern As String
            Get
                Return filter
            End Get
            Set(value As String)
                filter = If(value, "*.*")
                Refresh()
            End Set
        End Property

        Public ReadOnly Property FileName As String
            Get
                Return If(SelectedIndex < 0, "", Items(SelectedIndex).ToString())
            End Get
        End Property

        Public Overrides Sub Refresh()
            Dim dir = folder
            If System.IO.Path.DirectorySeparatorChar <> "\"c Then dir = dir.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
            Dim names As New List(Of String)
            If dir <> "" AndAlso Directory.Exists(dir) Then
                For Each p In filter.Split(";"c)
                    ' Directory.GetFiles also returns hidden and system files, so this stub lists
                    ' them, unlike the compatibility FileListBox, whose Hidden and System
                    ' properties leave them out by default.
                    For Each f In Directory.GetFiles(dir, p.Trim())
                        Dim n = System.IO.Path.GetFileName(f)
                        If Not names.Contains(n) Then names.Add(n)
                    Next
                Next
            End If
            names.Sort(StringComparer.OrdinalIgnoreCase)
            BeginUpdate()
            Items.Clear()
            Items.AddRange(names.ToArray())
            EndUpdate()
            MyBase.Refresh()
        End Sub
    End Class

End Namespace
