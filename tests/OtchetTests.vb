''' <summary>
''' Drive the report buttons of Rez2 and Rez3 after a calculation, then read back the saved file,
''' whose lines hold the name of each macro run plus the report's input and result lines.
''' OtvetDialogu is armed before each click because PerformClick stays inside the modal save dialog
''' until that timer answers it. Further tests check that failure and cancel leave no temporary
''' files in c:, and that help opens the about text.
''' </summary>
Public Class OtchetTests

    Private Shared Function Otchet(ByVal knopka As ToolStripButton, ByVal imya As String) As String()
        OtvetDialogu(imya)
        knopka.PerformClick()
        Return IO.File.ReadAllLines(imya)
    End Function

    <Fact>
    Public Sub Rez2Report_HoldsMacrosAndLines_AndSavingAgainReplacesIt()
        NaPotoke(Sub()
                     Dim imya = IO.Path.Combine(IO.Path.GetTempPath(), "otchet2_test.doc")
                     IO.File.Delete(imya)
                     Raschet(1, 1, 1)
                     Dim tekst = Otchet(Prog.Forms.Rez2.ToolStripButton1, imya)
                     ' Macro names appear in the order they were run. This sequence belongs to
                     ' scheme 1 and installation 1 of a first-kind project; the Rez3 test below
                     ' expects a different one.
                     Assert.Equal({"макрос15", "макрос17", "макрос18", "макрос19", "макрос20", "макрос22", "макрос1", "макрос24", "макрос27", "макрос2"},
                                  tekst.Where(Function(s) s.StartsWith("макрос")))
                     ' Новый проект is the template's Text35, the project name, so the report
                     ' carries the project's own input.
                     Assert.Contains("Новый проект", tekst)
                     Assert.Contains(Prog.Forms.Rez2.Text55.Text, tekst)
                     Assert.False(IO.File.Exists("c:/PromWordVivod.txt"))

                     ' The dialog's own question about replacing the file is not part of the report.
                     Prog.Forms.Form1.CMDialog1Save.OverwritePrompt = False
                     Prog.Forms.Form1.Text35.Text = "Второй"
                     ' OtvetDialogu answers only the first modal form it finds and then stops its
                     ' timer. That is why the overwrite prompt is turned off above.
                     Dim vtoroi = Otchet(Prog.Forms.Rez2.ToolStripButton1, imya)
                     ' The second save replaces the first file rather than adding to it: one line
                     ' shorter, new name present, old name gone.
                     Assert.Equal(tekst.Length - 1, vtoroi.Length)
                     Assert.Contains("Второй", vtoroi)
                     Assert.DoesNotContain("Новый проект", vtoroi)
                 End Sub)
    End Sub

    <Fact>
    Public Sub Rez3Report_RunsTheMacrosOfSchemeAndInstallation()
        NaPotoke(Sub()
                     Dim imya = IO.Path.Combine(IO.Path.GetTempPath(), "otchet3_test.doc")
                     IO.File.Delete(imya)
                     Raschet(3, 2, 2)
                     Dim tekst = Otchet(Prog.Forms.Rez3.ToolStripButton1, imya)
                     Assert.Equal({"макрос15", "макрос17", "макрос18", "макрос19", "макрос20", "макрос21", "макрос22", "макрос1", "макрос25", "макрос4"},
                                  tekst.Where(Function(s) s.StartsWith("макрос")))
                     Assert.Contains(Prog.Forms.Rez3.Text51.Text, tekst)
                 End Sub)
    End Sub

    ' Word fails on the template that is missing: the user is told, and no temporary file stays.
    <Theory>
    <InlineData(1)>
    <InlineData(3)>
    Public Sub FailingWord_IsReported_AndLeavesNoTemporaryFiles(ByVal nomer As Integer)
        NaPotoke(Sub()
                     Dim imya = IO.Path.Combine(IO.Path.GetTempPath(), "otchet_oshibka_test.doc")
                     Dim shablon = IO.Path.Combine(Prog.Application.Info.DirectoryPath, "EKRAN_Resource", "EKRAN.dot")
                     IO.File.Delete(imya)
                     Raschet(nomer, 0, 0)
                     Dim soobshenie As Form = Nothing
                     ' This timer looks for a modal form with no ComboBox. It skips the save
                     ' dialog that OtvetDialogu answers, catches only the message, and closes it
                     ' so the click can return.
                     Dim t As New Timer With {.Interval = 200}
                     AddHandler t.Tick, Sub()
                                            soobshenie = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso Not Vse(f).OfType(Of ComboBox).Any())
                                            If soobshenie IsNot Nothing Then t.Stop() : soobshenie.Close()
                                        End Sub
                     ' The template goes back in Finally, so an exception here cannot leave it
                     ' away for later tests.
                     IO.File.Move(shablon, shablon & ".bak")
                     Try
                         t.Start()
                         OtvetDialogu(imya)
                         ' Call lets a method be invoked on the If expression; nomer 3 presses
                         ' Rez3's button, 1 Rez2's.
                         Call If(nomer = 3, Prog.Forms.Rez3.ToolStripButton1, Prog.Forms.Rez2.ToolStripButton1).PerformClick()
                     Finally
                         t.Stop()
                         IO.File.Move(shablon & ".bak", shablon)
                     End Try
                     Assert.NotNull(soobshenie)
                     Assert.False(IO.File.Exists(imya))
                     Assert.False(IO.File.Exists("c:/PromWordVivod.txt"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub CancelledReport_LeavesNoTemporaryFiles()
        NaPotoke(Sub()
                     Raschet(1, 0, 0)
                     ' An empty name makes OtvetDialogu press Cancel.
                     OtvetDialogu("")
                     Prog.Forms.Rez2.ToolStripButton1.PerformClick()
                     Assert.False(IO.File.Exists("c:/эдс2.jpg"))
                     Assert.False(IO.File.Exists("c:/PromWordVvod.txt"))
                 End Sub)
    End Sub

    <Fact>
    Public Sub HelpButton_OpensAboutTextInNotepad()
        NaPotoke(Sub()
                     Dim papka = IO.Path.Combine(IO.Path.GetTempPath(), "notepad_test")
                     Dim zapis = IO.Path.Combine(papka, "args.txt")
                     IO.Directory.CreateDirectory(papka)
                     IO.File.Delete(zapis)
                     ' The script named notepad records its arguments in args.txt, showing which
                     ' file the help button opened. Script, chmod and the colon in PATH need a
                     ' Unix-like system.
                     IO.File.WriteAllText(IO.Path.Combine(papka, "notepad"), "#!/bin/sh" & vbLf & "echo ""$*"" > " & zapis & vbLf)
                     Shell("chmod +x " & IO.Path.Combine(papka, "notepad"), AppWinStyle.Hide, True)
                     Environment.SetEnvironmentVariable("PATH", papka & ":" & Environment.GetEnvironmentVariable("PATH"))
                     Raschet(1, 0, 0)
                     Prog.Forms.Rez2.HelpToolStripButton.PerformClick()
                     ' The program is started without waiting, so the test polls for up to 50 ×
                     ' 100 ms = 5 s.
                     For i = 1 To 50
                         If IO.File.Exists(zapis) Then Exit For
                         Threading.Thread.Sleep(100)
                     Next
                     Dim fail = IO.File.ReadAllText(zapis).Trim().Replace("\", "/")
                     Assert.EndsWith("/О программе.txt", fail)
                     Assert.Contains("EKRAN_EDS_V2", IO.File.ReadAllText(fail))
                 End Sub)
    End Sub

End Class
