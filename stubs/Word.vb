' Stand-in for Microsoft Word, which Rez2.2.vb and Rez3.2.vb drive through
' CreateObject("Word.Application") to write the report. It holds only the members those two
' handlers call. A document is plain text: Run appends the macro's name (the macros themselves
' live in EKRAN.dot and are not rebuilt) and writes the document to its file, followed by the
' report's input and result lines from c:\PromWordVvod.txt and c:\PromWordVivod.txt.
<System.Runtime.InteropServices.ProgId("Word.Application")> _
Public Class WordApplication
    Public Property Visible As Boolean
    Public Property Documents As WordDocuments
    Public Property ActiveDocument As WordDocument
    Public Property Selection As WordSelection

    Public Sub New()
        Documents = New WordDocuments(Me)
        Selection = New WordSelection(Me)
    End Sub

    Public Sub Run(ByVal MacroName As String)
        ActiveDocument.Text &= MacroName & vbCrLf
        ActiveDocument.Zapis()
    End Sub
End Class

Public Class WordDocuments
    Private App As WordApplication

    Public Sub New(ByVal App As WordApplication)
        Me.App = App
    End Sub

    Public Function Add(ByVal Template As String) As WordDocument
        App.ActiveDocument = New WordDocument With {.Text = IO.File.ReadAllText(Template)}
        Return App.ActiveDocument
    End Function

    Public Function Open(ByVal FileName As String) As WordDocument
        App.ActiveDocument = New WordDocument With {.FileName = FileName, .Text = IO.File.ReadAllText(FileName)}
        Return App.ActiveDocument
    End Function
End Class

Public Class WordDocument
    Public FileName, Text As String

    Public Sub SaveAs(ByVal FileName As String)
        Me.FileName = FileName
        Zapis()
    End Sub

    Friend Sub Zapis()
        Dim s As String = Text
        For Each f As String In {"c:\PromWordVvod.txt", "c:\PromWordVivod.txt"}
            Try
                s &= IO.File.ReadAllText(f)
            Catch ex As IO.IOException
            End Try
        Next
        IO.File.WriteAllText(FileName, s)
    End Sub
End Class

Public Class WordSelection
    Private App As WordApplication
    Private Whole As Boolean

    Public Sub New(ByVal App As WordApplication)
        Me.App = App
    End Sub

    Public Sub WholeStory()
        Whole = True
    End Sub

    Public Sub Cut()
        If Whole Then App.ActiveDocument.Text = ""
        Whole = False
    End Sub
End Class
