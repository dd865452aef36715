' Stand-in for Microsoft Word automation (Microsoft.Office.Interop.Word), which cannot be had here. It has only
' what frmHire's contract print calls late-bound on CreateObject("Word.Application"): Documents.Add, a document's
' Content.InsertAfter, and Visible. Making the application visible saves each document's text to a file
' (Document1.txt … in the temporary folder) and shows it in a window.
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

<ProgId("Word.Application")>
Public Class Application
    Public ReadOnly Property Documents As New Documents

    Public WriteOnly Property Visible As Boolean
        Set(ByVal value As Boolean)
            If value Then Documents.Items.ForEach(Sub(d) d.Show())
        End Set
    End Property
End Class

Public Class Documents
    Private Shared count As Integer
    Friend ReadOnly Items As New List(Of Document)

    Public Function Add() As Document
        count += 1
        Items.Add(New Document With {.Name = "Document" & count})
        Return Items(Items.Count - 1)
    End Function
End Class

Public Class Document
    Public Property Name As String
    Public ReadOnly Property Content As New Range

    Friend Sub Show()
        File.WriteAllText(Path.Combine(Path.GetTempPath(), Name & ".txt"), Content.Text)
        Dim window As New Form With {.Name = "Word", .Text = Name & " - Microsoft Word", .Width = 800, .Height = 600}
        window.Controls.Add(New TextBox With {.Dock = DockStyle.Fill, .Multiline = True, .ReadOnly = True,
                                              .ScrollBars = ScrollBars.Both, .Text = Content.Text})
        window.Show()
    End Sub
End Class

Public Class Range
    Public Property Text As String = ""

    Public Sub InsertAfter(ByVal text As String)
        Me.Text &= text
    End Sub
End Class
