''' <summary>
''' Check the start form's buttons and Form1's project handling. All three new-project kinds load
''' the same template values, and a saved project reopens with every text, combo choice and its
''' kind. Cancelled dialogs write and open nothing, and closing Form1 ends the hidden start form.
''' One test runs the built program itself.
''' </summary>
Public Class ProektTests

    ' The template values of the table, by the number of Form1's TextBox (Text1 to Text36).
    Private Shared ReadOnly Shablon As String() = {"", "10000", "50", "1200", "400", "12", "90", "1000", "7", "70", "60",
        "0.002", "0.01", "160", "440", "1", "6", "3", "40", "60", "4", "ЭКРАН-1", "105", "20", "70", "40", "40", "1000",
        "0.6", "0.9", "0.9", "3.5", "6", "1000", "100", "Новый проект", ""}

    Private Shared Function Pole(ByVal imya As String) As Control
        ' Searches every nested container of Form1; Single throws unless exactly one control has
        ' the name, so a renamed or doubled field fails the test.
        Return Prog.Forms.Form1.Controls.Find(imya, True).Single()
    End Function

    <Fact>
    Public Sub Program_StartsAndKeepsRunning()
        Dim programma = Process.Start("mono", """" & IO.Path.Combine(Prog.Application.Info.DirectoryPath, "WindowsApplication1.exe") & """")
        Try
            ' Passes if the program is still running after 5 s under mono, that is, it did not
            ' exit while starting; it is killed either way.
            Assert.False(programma.WaitForExit(5000))
        Finally
            If Not programma.HasExited Then programma.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub FirstButton_HidesStartFormAndShowsForm1()
        NaPotoke(Sub()
                     StartKnopka(1)
                     Assert.False(Prog.Forms.StartForm.Visible)
                     Assert.True(Prog.Forms.Form1.Visible)
                 End Sub)
    End Sub

    <Theory>
    <InlineData(1)>
    <InlineData(2)>
    <InlineData(3)>
    Public Sub NewProjectButtons_LoadTheirTemplate(ByVal nomer As Integer)
        NaPotoke(Sub()
                     ' VidRas is cleared first so the check below shows the button itself set it
                     ' to its own number.
                     VidRas = 0
                     StartKnopka(nomer)
                     Assert.Equal(nomer, CInt(VidRas))
                     Assert.Equal(1, CInt(VidShemi))
                     ' Shablon's slot 0 is empty so that index i matches Text i; Text36 is
                     ' expected empty.
                     For i = 1 To 36
                         Assert.Equal(Shablon(i), Pole("Text" & i).Text)
                     Next
                     For Each c In {2, 4, 5, 6, 7, 8, 9}
                         Assert.Equal(0, CType(Pole("Combo" & c), ComboBox).SelectedIndex)
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub SavedProject_OpensAgainWithTheSameValues()
        NaPotoke(Sub()
                     Dim imya = IO.Path.Combine(IO.Path.GetTempPath(), "proekt_test.ekr")
                     IO.File.Delete(imya)
                     StartKnopka(2)
                     For i = 1 To 35
                         Pole("Text" & i).Text = "z" & i
                     Next
                     For Each c In {2, 4, 5, 6, 7, 8, 9}
                         Dim combo = CType(Pole("Combo" & c), ComboBox)
                         combo.SelectedIndex = combo.Items.Count - 1
                     Next
                     OtvetDialogu(imya)
                     Prog.Forms.Form1.ToolStripButton1.PerformClick()
                     ' Disposing Form1 makes the next Prog.Forms.Form1 a new default instance, and
                     ' VidRas is cleared, so what follows comes only from the file.
                     Prog.Forms.Form1.Dispose()
                     VidRas = 0

                     OtvetDialogu(imya)
                     StartKnopka(4)
                     Assert.True(Prog.Forms.Form1.Visible)
                     ' Kind 2 comes back from the file, so the project keeps the kind it was
                     ' created as.
                     Assert.Equal(2, CInt(VidRas))
                     For i = 1 To 35
                         Assert.Equal("z" & i, Pole("Text" & i).Text)
                     Next
                     For Each c In {2, 4, 5, 6, 7, 8, 9}
                         Dim combo = CType(Pole("Combo" & c), ComboBox)
                         Assert.Equal(combo.Items.Count - 1, combo.SelectedIndex)
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub CancelledDialogs_WriteAndOpenNothing()
        NaPotoke(Sub()
                     Dim imya = IO.Path.Combine(IO.Path.GetTempPath(), "otmena_test.ekr")
                     IO.File.Delete(imya)
                     OtvetDialogu("")
                     StartKnopka(4)
                     Assert.True(Prog.Forms.StartForm.Visible)
                     Assert.False(Prog.Forms.Form1.Visible)

                     StartKnopka(1)
                     ' A name is set beforehand so that, had the cancel been ignored, the file
                     ' would have been written there.
                     Prog.Forms.Form1.CMDialog1Save.FileName = imya
                     OtvetDialogu("")
                     Prog.Forms.Form1.ToolStripButton1.PerformClick()
                     Assert.False(IO.File.Exists(imya))
                 End Sub)
    End Sub

    <Fact>
    Public Sub ClosingForm1_ClosesTheHiddenStartForm()
        NaPotoke(Sub()
                     ' Held before the click because, once disposed, Prog.Forms.StartForm would
                     ' hand out a new instance.
                     Dim start = Prog.Forms.StartForm
                     StartKnopka(1)
                     Prog.Forms.Form1.Close()
                     Assert.True(start.IsDisposed)
                 End Sub)
    End Sub

End Class
