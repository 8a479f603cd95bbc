Imports ZalteVik.My

''' <summary>
''' Typed odds are read with either decimal separator (FceSingleTryParseOK), whatever the culture of this PC.
''' </summary>
Public Class DecimalParseTests

    ''' <summary>JUIC: odds 2.10 or 2,10 typed in a row, then its ▲ stepper, give the next price 2.12 (not 220).</summary>
    <Fact>
    Public Sub KoefNavrStepperReadsPointAndComma()
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            SubMenu("MenuKoefNavrat")
            Dim frm = MyProject.Forms.frmMDIkoefNavr
            For Each stKurz In {"2.10", "2,10"}
                frm.txtKurz_1.Text = stKurz
                frm.numUpDo1.Value = 2
                Assert.Equal(FceNumToStr3N(2.12), frm.txtKurz_1.Text)
            Next
            frm.Dispose()
        Finally
            hlidac.Cancel()
        End Try
    End Sub
End Class
