Imports System.Reflection
Imports ZalteVik.My

''' <summary>
''' Settings › Bookmakers and › Betting exchanges under Mono: adding rows by a click on the grid's new
''' line and typing a name (the code is proposed), choosing the default row, and the row checks OK runs.
''' </summary>
Public Class BookExchGridTests

    ''' <summary>A left click at the middle of a grid cell, as Mono's grid takes it from the mouse.</summary>
    Friend Shared Sub SubKlik(dg As DataGridView, inRow As Integer, inCol As Integer)
        Dim r = dg.GetCellDisplayRectangle(inCol, inRow, False)
        For Each stMetoda In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(stMetoda, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dg,
                {New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)})
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>Clicks the cell, types stTEXT and presses Tab.</summary>
    Friend Shared Sub SubNapis(dg As DataGridView, inRow As Integer, inCol As Integer, stTEXT As String)
        SubKlik(dg, inRow, inCol)
        dg.BeginEdit(True)
        dg.EditingControl.Text = stTEXT
        GetType(DataGridView).GetMethod("ProcessTabKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dg, {Keys.Tab})
        Application.DoEvents()
    End Sub

    Friend Shared Function FceRadky(dg As DataGridView) As String()
        Return dg.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) $"{r.Cells(0).Value};{r.Cells(1).Value};{r.Cells(6).Value}").ToArray()
    End Function

    Friend Shared Function FceTabulka(stTAB As String) As String()
        Dim dt As New DataTable
        Using con As New System.Data.SQLite.SQLiteConnection(stConnectionString_ZalteVikSQLiAktualni)
            con.Open()
            dt.Load(New System.Data.SQLite.SQLiteCommand($"SELECT st{stTAB}Name || ';' || st{stTAB}4 || ';' || st{stTAB}Cur || ';' || bo{stTAB}Def FROM {stTAB} ORDER BY 1", con).ExecuteReader())
        End Using
        Return dt.AsEnumerable().Select(Function(r) CStr(r(0))).ToArray()
    End Function

    Friend Shared Function FceOkno(stTAB As String, ByRef dg As DataGridView) As Form
        SubMenu("Menu" & stTAB)
        Dim frm As Form = If(stTAB = "Book", CType(MyProject.Forms.frmMDIbook, Form), MyProject.Forms.frmMDIexch)
        dg = frm.Controls.Find("DataGridView" & stTAB.ToUpper, True)(0)
        Return frm
    End Function

    ''' <summary>
    ''' Two rows added by clicking the new line and typing their names get the proposed codes; a click
    ''' on the Default cell of one moves the default there; one row is deleted; OK stores exactly the rows.
    ''' </summary>
    <Theory>
    <InlineData("Book")>
    <InlineData("Exch")>
    Public Sub NewLineRowsGetProposedCodesDefaultMovesAndOkStoresThem(stTAB As String)
        Dim hlidac = StartTests.Watchdog(120)
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            Dim dg As DataGridView = Nothing
            Dim frm = FceOkno(stTAB, dg)
            Dim stPrvni = FceRadky(dg)(0)
            SubNapis(dg, 1, 0, "Bet365")
            SubNapis(dg, 2, 0, "Alpha Beta")
            Assert.Equal({stPrvni, "Bet365;B365;False", "Alpha Beta;ALPH;False"}, FceRadky(dg))
            SubKlik(dg, 1, 6)
            dg.CurrentCell = dg.Rows(0).Cells(0)
            Assert.Equal({"False", "True", "False"}, FceRadky(dg).Select(Function(s) s.Split(";"c)(2)).ToArray())
            dg.ClearSelection()
            dg.Rows(2).Selected = True
            GetType(DataGridView).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(dg, {New KeyEventArgs(Keys.Delete)})
            CType(frm.Controls.Find("butOK", True)(0), Button).PerformClick()
            Application.DoEvents()
            Assert.True(frm.IsDisposed)
            Dim stOcek = {stPrvni.Split(";"c)(0) & ";" & stPrvni.Split(";"c)(1) & ";EUR;0", "Bet365;B365;EUR;1"}.OrderBy(Function(s) s).ToArray()
            Assert.Equal(stOcek, FceTabulka(stTAB))
            frm = FceOkno(stTAB, dg)
            Assert.Equal({"Bet365;B365;True", stPrvni.Replace("True", "False")}, FceRadky(dg))
        Finally
            SubZavriOkna()
            hlidac.Cancel()
        End Try
    End Sub

    ''' <summary>OK runs the row checks: a name without a code is refused with the form's message; the currency is upper-cased.</summary>
    <Theory>
    <InlineData("Book", "pro sázkovou kancelář")>
    <InlineData("Exch", "pro sázkařskou burzu")>
    Public Sub OkRefusesNameWithoutCodeAndUpperCasesCurrency(stTAB As String, stPRO As String)
        Dim hlidac = StartTests.Watchdog(120)
        Dim stZprava As String = ""
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick, Sub()
                                 For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                     stZprava = CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                                     f.Close()
                                 Next
                             End Sub
        Try
            MyProject.Forms.frmMDIparent.Show()
            TestProgram.FceNovaTestDB()
            Dim dg As DataGridView = Nothing
            Dim frm = FceOkno(stTAB, dg)
            SubNapis(dg, 1, 0, "Alpha Beta")
            SubNapis(dg, 1, 1, "")
            SubNapis(dg, 1, 2, "usd")
            tmr.Start()
            CType(frm.Controls.Find("butOK", True)(0), Button).PerformClick()
            tmr.Stop()
            Assert.Equal(FceTextJA("Nesprávné zadání") & " - " & FceTextJA("Zkratka").ToUpper & " " & FceTextJA("(4 znaky)") & " " & FceTextJA(stPRO) & " !!!", stZprava)
            Assert.False(frm.IsDisposed)
            SubNapis(dg, 1, 1, "ALPH")
            CType(frm.Controls.Find("butOK", True)(0), Button).PerformClick()
            Application.DoEvents()
            Assert.True(frm.IsDisposed)
            Assert.Contains("Alpha Beta;ALPH;USD;0", FceTabulka(stTAB))
        Finally
            tmr.Dispose()
            SubZavriOkna()
            hlidac.Cancel()
        End Try
    End Sub

End Class
