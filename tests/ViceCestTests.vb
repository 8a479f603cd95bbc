''' <summary>
''' Drives the multi-way bet form through its named controls: it enters double and triple tip
''' counts, clicks the show button and checks the ticket count shown.
''' </summary>
Public Class ViceCestTests

    ''' <summary>Nástroje › Vícecestné sázky: 3 double and 2 triple tips give 2^3 * 3^2 = 72 tickets.</summary>
    <Fact>
    Public Sub ViceCest_PocetSazenekZDvojtipuATrojtipu()
        Using frm As New frmMDIviceCest
            frm.Show()
            ' Find returns an empty array if no control has that name, so indexing (0) throws and
            ' the test fails.
            frm.Controls.Find("txtDvojtipu", True)(0).Text = "3"
            frm.Controls.Find("txtTrojtipu", True)(0).Text = "2"
            CType(frm.Controls.Find("butShow", True)(0), Button).PerformClick()
            Assert.Equal("72", frm.Controls.Find("txtTiketu", True)(0).Text)
        End Using
    End Sub

End Class
