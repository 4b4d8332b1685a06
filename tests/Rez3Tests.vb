''' <summary>
''' Check that a third-kind project shows its results in Rez3 and not Rez2, with the rows, limits
''' and permissible currents that scheme and installation select.
''' </summary>
Public Class Rez3Tests

    ' Scheme (Combo2) and installation (Combo6) of a project of the third kind: the rows of the
    ' voltage-drop group (ViborFormi1) and the permissible current that Text51 takes (ViborFormi2).
    <Theory>
    <InlineData(0, 0, False, False)>
    <InlineData(1, 1, True, False)>
    <InlineData(2, 2, True, True)>
    <InlineData(3, 0, False, False)>
    Public Sub Raschet_OfThirdKind_ShowsRez3(ByVal shema As Integer, ByVal ustanovka As Integer, ByVal drossel As Boolean, ByVal zazemlenie As Boolean)
        NaPotoke(Sub()
                     Raschet(3, shema, ustanovka)
                     Dim rez = Prog.Forms.Rez3
                     Assert.True(rez.Visible)
                     Assert.Empty(Application.OpenForms.OfType(Of Rez2))
                     Assert.Equal(drossel, rez.GroupBox2.Visible AndAlso rez.Text36.Visible)
                     Assert.Equal(zazemlenie, rez.Text37.Visible)
                     ' 70 and 105 are the template's enclosure and bus limits, Text24 and Text22.
                     Assert.Equal("70", rez.Text52.Text)
                     Assert.Equal("105", rez.Text53.Text)
                     Dim naruzh = Val(rez.Text49.Text), vnutr = Val(rez.Text50.Text)
                     Assert.True(naruzh > 0 AndAlso vnutr > 0 AndAlso naruzh <> vnutr)
                     ' Installation 0 expects the smaller of outdoor and indoor current, 1 the
                     ' indoor, 2 the outdoor; for example, outdoor 900 and indoor 1100 give 900
                     ' for index 0.
                     Dim raschetnyi = {Math.Min(naruzh, vnutr), vnutr, naruzh}(ustanovka)
                     Assert.Equal(raschetnyi, Val(rez.Text51.Text))
                     Assert.Equal(ustanovka <> 1, rez.Text49.Visible)
                     Assert.Equal(ustanovka <> 2, rez.Text50.Visible)
                 End Sub)
    End Sub

End Class
