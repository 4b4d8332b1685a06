''' <summary>
''' Run the calculation from Form1 and check what Rez2 shows: filled result boxes, losses that
''' follow the current, the rows and groups picked by scheme and installation, and the labels
''' comparing temperatures with their limits.
''' </summary>
Public Class RaschetTests

    <Fact>
    Public Sub Raschet_ShowsRez2WithResultsOfTheProject()
        NaPotoke(Sub()
                     Raschet(1, 0, 0)
                     Dim rez = Prog.Forms.Rez2
                     Assert.True(rez.Visible)
                     Assert.Equal("EKRAN_EDS - [Результаты  расчета]", rez.Text)
                     ' No TextBox may still show its own name as text, so none was left unfilled.
                     Assert.All(Vse(rez).OfType(Of TextBox), Sub(t) Assert.NotEqual(t.Name, t.Text))
                     Assert.Equal("10000", rez.Text7.Text)
                     Dim poteri = Val(rez.Text1.Text)
                     Assert.True(poteri > 0)

                     ' Bus losses grow with the square of the current, so 10000 to 12000 must
                     ' raise them. Calculating again with Rez2 open must still leave a single
                     ' Rez2.
                     Prog.Forms.Form1.Text1.Text = "12000"
                     Prog.Forms.Form1.ToolStripButton2.PerformClick()
                     Assert.Single(Application.OpenForms.OfType(Of Rez2))
                     Assert.Equal("12000", Prog.Forms.Rez2.Text7.Text)
                     Assert.True(Val(Prog.Forms.Rez2.Text1.Text) > poteri)
                 End Sub)
    End Sub

    ' Scheme (Combo2) and installation (Combo6): the rows of the voltage-drop group that
    ' ViborFormi1 shows, and the groups of indoor and outdoor temperatures that ViborFormi2 shows.
    <Theory>
    <InlineData(0, 0, False, False, False, True, True)>
    <InlineData(1, 1, True, True, False, True, False)>
    <InlineData(2, 2, True, True, True, False, True)>
    <InlineData(3, 0, False, False, False, True, True)>
    Public Sub Rez2_ShowsDropsBySchemeAndTemperaturesByInstallation(ByVal shema As Integer, ByVal ustanovka As Integer,
            ByVal gruppa As Boolean, ByVal drossel As Boolean, ByVal zazemlenie As Boolean, ByVal vnutr As Boolean, ByVal naruzh As Boolean)
        NaPotoke(Sub()
                     ' Scheme index 3 shows the same as index 0. Installation 0 shows both
                     ' temperature groups, 1 only indoor and 2 only outdoor.
                     Raschet(1, shema, ustanovka)
                     Dim rez = Prog.Forms.Rez2
                     Assert.Equal(gruppa, rez.GroupBox7.Visible)
                     Assert.Equal(drossel, rez.Text36.Visible)
                     Assert.Equal(zazemlenie, rez.Text37.Visible)
                     Assert.Equal(zazemlenie, rez.Text38.Visible)
                     Assert.Equal(vnutr, rez.GroupBox3.Visible)
                     Assert.Equal(naruzh, rez.GroupBox4.Visible)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TemperatureLabels_EqualIsWithinAndAboveExceeds()
        NaPotoke(Sub()
                     Raschet(2, 0, 0)
                     Dim maxT1 = Prog.Forms.Rez2.Text68.Text
                     Prog.Forms.Rez2.Close()
                     ' The bus limit is set to exactly the largest bus temperature, and the
                     ' enclosure limit to 1 degree, below any enclosure temperature. The limits do
                     ' not change the temperatures, so equal must read as within and the enclosure
                     ' as exceeded.
                     Prog.Forms.Form1.Text22.Text = maxT1
                     Prog.Forms.Form1.Text24.Text = "1"
                     Prog.Forms.Form1.ToolStripButton2.PerformClick()
                     Dim rez = Prog.Forms.Rez2
                     Assert.True(rez.Label66.Visible)
                     Assert.False(rez.Label68.Visible)
                     Assert.False(rez.Label67.Visible)
                     Assert.True(rez.Label69.Visible)
                 End Sub)
    End Sub

End Class
