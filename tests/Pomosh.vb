''' <summary>
''' Runs each test on a thread of its own, so that it starts with new default instances of the
''' forms (My.Forms keeps them per thread), in the test output folder with its folder c:.
''' </summary>
Module Pomosh

    Sub NaPotoke(ByVal test As Action)
        Dim oshibka As Exception = Nothing
        Dim potok As New Threading.Thread(
            Sub()
                Try
                    IO.Directory.CreateDirectory("c:")
                    test()
                Catch ex As Exception
                    oshibka = ex
                Finally
                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        potok.SetApartmentState(Threading.ApartmentState.STA)
        potok.IsBackground = True
        potok.Start()
        If Not potok.Join(60000) Then Throw New TimeoutException()
        If oshibka IsNot Nothing Then Throw New Exception(oshibka.Message, oshibka)
    End Sub

    ''' <summary>
    ''' Presses the start form's button for a new project (1-3) or for opening one (4).
    ''' </summary>
    Sub StartKnopka(ByVal nomer As Integer)
        Prog.Forms.StartForm.Show()
        CType(Prog.Forms.StartForm.Controls("Button" & nomer), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' A new project of the given kind, calculated with the given scheme and installation.
    ''' </summary>
    Sub Raschet(ByVal nomer As Integer, ByVal shema As Integer, ByVal ustanovka As Integer)
        StartKnopka(nomer)
        Prog.Forms.Form1.Combo2.SelectedIndex = shema
        Prog.Forms.Form1.Combo6.SelectedIndex = ustanovka
        Prog.Forms.Form1.ToolStripButton2.PerformClick()
    End Sub

    ''' <summary>
    ''' Answers the modal file dialog that the next step opens: the name, or cancel when empty.
    ''' </summary>
    Sub OtvetDialogu(ByVal imya As String)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               Dim dlg = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal)
                               If dlg Is Nothing Then Exit Sub
                               t.Stop()
                               If imya = "" Then
                                   dlg.CancelButton.PerformClick()
                               Else
                                   Vse(dlg).OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = imya
                                   dlg.AcceptButton.PerformClick()
                               End If
                           End Sub
        t.Start()
    End Sub

    Function Vse(ByVal c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control).SelectMany(Function(x) {x}.Concat(Vse(x)))
    End Function

End Module
