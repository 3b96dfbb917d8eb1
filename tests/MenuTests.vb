''' <summary>
''' The menu board frmViewH and its rows, on the ARTICOLI of orders.sql: MNU1, mnu25, MNU02 and MNU3
''' (no price).
''' </summary>
Public Class MenuTests
    Inherits ProgramTest

    ''' <summary>
    ''' Joins the text, price and allergen labels with "|", so one string can be compared against a
    ''' whole row.
    ''' </summary>
    Private Shared Function Row(ct As ctRow) As String
        Return String.Join("|", ct.lblText.Text, ct.lblPrice.Text, ct.lblAllergen.Text)
    End Function

    <Fact>
    Public Sub MenuBoardShowsTheMenuAndRefreshes()
        ' The header is set before the form is built, and the form shows it as its title.
        LABEL_HEADER_1 = "MENU DI NATALE"
        Using menu As New frmViewH
            menu.Show()
            Assert.Equal("MENU DI NATALE", menu.lblMenu.Text)
            Assert.Equal("PIZZA MARGHERITA| € 8,50|glutine, latte", Row(menu.ctPiatto1))
            ' The lower-case code mnu25 still fills ctPiatto25.
            Assert.Equal("PATATE| € 3,00|nessuno", Row(menu.ctPiatto25))
            ' ctPiatto2 stays empty even though the menu has MNU02.
            Assert.Equal("||", Row(menu.ctPiatto2))
            Assert.Equal("ACQUA||nessuno", Row(menu.ctPiatto3))

            menu.ctPiatto1.Label = "X"
            ' F10 reloads at once, overwriting the label that was just changed.
            Raise(menu, "OnKeyDown", New KeyEventArgs(Keys.F10))
            Assert.Equal("PIZZA MARGHERITA", menu.ctPiatto1.lblText.Text)
            menu.ctPiatto1.Label = "X"
            ' Here nothing is pressed, so after 5.5 seconds only the form's own timer can have
            ' restored the label.
            Wait(5500)
            Assert.Equal("PIZZA MARGHERITA", menu.ctPiatto1.lblText.Text)

            Answer(Sub(dialog) dialog.DialogResult = DialogResult.No)
            Raise(menu, "OnKeyDown", New KeyEventArgs(Keys.Escape))
            Assert.True(menu.Visible)
            Answer(Sub(dialog) dialog.DialogResult = DialogResult.Yes)
            menu.btnClose.PerformClick()
            Assert.False(menu.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub RowShowsLabelPriceInTheCultureAndAllergensInLowerCase()
        Using ct As New ctRow
            ct.Label = "Tiramisù"
            ct.Price = 3.5D
            ct.Allergen = "UOVA"
            Assert.Equal("Tiramisù| € 3,50|uova", Row(ct))
            ' A price of zero leaves the price label empty.
            ct.Price = 0
            Assert.Equal("", ct.lblPrice.Text)
        End Using
    End Sub

End Class
