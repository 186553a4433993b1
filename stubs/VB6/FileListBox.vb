' Stand-in for Microsoft.VisualBasic.Compatibility.VB6 (the VB6 compatibility library, which is
' not to be had here): FileListBox and FileListBoxArray with the members that the forms use.
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' A list box showing the names of the files in Path that match Pattern.
    ''' </summary>
    Public Class FileListBox
        Inherits ListBox

        Private mPath As String = ""
        Private mPattern As String = "*.*"

        Public Property Path() As String
            Get
                Return mPath
            End Get
            Set(ByVal value As String)
                mPath = value
                Refresh()
            End Set
        End Property

        Public Property Pattern() As String
            Get
                Return mPattern
            End Get
            Set(ByVal value As String)
                mPattern = value
                Refresh()
            End Set
        End Property

        Public Overrides Sub Refresh()
            Items.Clear()
            If mPath <> "" AndAlso Directory.Exists(mPath) Then
                For Each p As String In mPattern.Split(";"c)
                    For Each file As String In Directory.GetFiles(mPath, p)
                        Items.Add(System.IO.Path.GetFileName(file))
                    Next
                Next
            End If
            MyBase.Refresh()
        End Sub
    End Class

    ''' <summary>
    ''' The designer's control array of FileListBoxes; the forms only create and initialize it.
    ''' </summary>
    Public Class FileListBoxArray
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
