''' <summary>
''' Each test writes one plan where Form4_Load reads it, then creates and shows Form4 as the
''' program's start does. Every plan keeps the licence lock: Unlocked is "False".
''' </summary>
Public Class Form4Tests

    ''' <summary>
    ''' Writes the plan in Write # format and shows Form4 on it. Reserve parts are 300 + 200 + 30
    ''' + 20 + 10 + 5 + 3 + 2 + 7 + 50 = 627. The first Winddirectionp (99) and Distance (111,
    ''' 222) are read over by the second ones.
    ''' </summary>
    Private Shared Function ShowPlan(Optional unit As String = "Lbs", Optional fuelunit As String = "Kgs", Optional altsel As String = "Yes", Optional alternate As String = "EBBR", Optional wind As Decimal = 5) As Form4
        ' OpenMode.Output truncates the file, so each call replaces the previous test's plan, and
        ' all tests share this one path.
        FileOpen(2, "C:\Users\Public\Payload Graph.plg", OpenMode.Output)
        ' Write quotes each string and separates fields with commas, and the asserts rely on this
        ' exact field order; the plan's own unit is fuelunit and its display unit is unit.
        Write(2, "EGLL to LFPG", "N51 28.0 ", "W000 27.0", "N49 00.6 ", "E002 32.9", "N50 54.0 ", "E004 29.0", "EGLL", "LFPG", alternate,
              99, 30, 20, 10, 5, 7, 50, unit, fuelunit, "B738", 111, 222, 0, 0, 0, 0, "112", "065", 3, 2, altsel, 15,
              0, 0, 0, 190, 0, 140, 1000, 150, 300, 200, 20000, 450, 2500, wind, 9000, "00:35", "00:25", "Stages 1 to 4", 20, 270, "False")
        ' The file is closed before Form4 is created so the whole plan is on disk when Form4_Load
        ' reads it.
        FileClose(2)
        Dim form As New Form4()
        ' Show raises Load, so the returned form is already filled; the caller owns it and
        ' disposes it through Using.
        form.Show()
        Return form
    End Function

    ''' <summary>Stage fuel, alternate fuel, flight fuel, reserves, total fuel, useful load, payload.</summary>
    Private Shared Function Figures(form As Form4) As String()
        ' Text values are returned, so assertions compare the rounded figures as displayed.
        Return {form.TextBox9.Text, form.TextBox10.Text, form.TextBox18.Text, form.TextBox19.Text, form.TextBox20.Text, form.TextBox22.Text, form.TextBox21.Text}
    End Function

    <Fact>
    Public Sub Load_ShowsKgsPlanInLbs()
        Using form = ShowPlan()
            Assert.Equal({"EGLL to LFPG", "EGLL", "LFPG", "EBBR", "B738", "Stages 1 to 4"}, {form.Label62.Text, form.Label46.Text, form.Label47.Text, form.Label48.Text, form.Label56.Text, form.Label1.Text})
            ' Each position label holds latitude and longitude as one string, with a single space
            ' between them.
            Assert.Equal({"N51 28.0 W000 27.0", "N49 00.6 E002 32.9", "N50 54.0 E004 29.0"}, {form.Label43.Text, form.Label44.Text, form.Label45.Text})
            ' Reserve parts appear exactly as written, with no unit conversion.
            Assert.Equal({"30", "2", "3", "50", "20", "10", "5", "7"}, {form.Label50.Text, form.Label68.Text, form.Label70.Text, form.Label51.Text, form.Label52.Text, form.Label53.Text, form.Label54.Text, form.Label55.Text})
            ' Wind 5 is padded to three digits as "005", followed by " / 15".
            Assert.Equal({"450", "112", "005 / 15", "190", "00:35"}, {form.TextBox4.Text, form.TextBox5.Text, form.TextBox6.Text, form.TextBox7.Text, form.TextBox8.Text})
            Assert.Equal({"450", "065", "270 / 20", "140", "00:25"}, {form.TextBox15.Text, form.TextBox14.Text, form.TextBox13.Text, form.TextBox12.Text, form.TextBox11.Text})
            ' Round(1000 × 2.2046), Round(150 × 2.2046), flight 2205 + 331, reserves Round(627 × 2.2046),
            ' total, useful load and payload.
            Assert.Equal({"2205", "331", "2536", "1382", "3918", "44092", "19841"}, Figures(form))
            ' The button offers the unit the figures are not shown in.
            Assert.Equal({"Convert to Kgs", "Payload Lbs"}, {form.Button1.Text, form.Label35.Text})
            ' With altsel "Yes" and a named alternate, the alternate row is visible.
            Assert.All(New Control() {form.TextBox10, form.TextBox13, form.TextBox15, form.Label2, form.Label33}, Sub(c) Assert.True(c.Visible))
        End Using
    End Sub

    <Fact>
    Public Sub Load_ConvertsOnlyWhenUnitsDiffer()
        ' Kgs shown from a Lbs plan divides: Round(1000 / 2.2046) = 454, Round(150 / 2.2046) = 68,
        ' Round(627 / 2.2046) = 284, Round(20000 / 2.2046) = 9072 and Round(9000 / 2.2046) = 4082;
        ' wind 45 pads to "045".
        Using form = ShowPlan(unit:="Kgs", fuelunit:="Lbs", wind:=45)
            Assert.Equal({"454", "68", "522", "284", "806", "9072", "4082"}, Figures(form))
            Assert.Equal({"Convert to Lbs", "Payload Kgs", "045 / 15"}, {form.Button1.Text, form.Label35.Text, form.TextBox6.Text})
        End Using
        ' When the units match nothing is scaled, so flight fuel is 1000 + 150 = 1150 and total
        ' fuel is 1150 + 627 = 1777.
        Using form = ShowPlan(unit:="Kgs", fuelunit:="Kgs")
            Assert.Equal({"1000", "150", "1150", "627", "1777", "20000", "9000"}, Figures(form))
        End Using
    End Sub

    <Fact>
    Public Sub Load_AlternateRowFollowsAltselAndName()
        ' "No" hides the whole alternate row, labels and boxes alike.
        Using form = ShowPlan(altsel:="No")
            Assert.All(New Control() {form.Label33, form.Label48, form.Label45, form.Label39, form.Label52, form.Label40, form.Label53, form.Label41, form.Label54, form.Label42, form.Label55, form.Label2, form.TextBox10, form.TextBox15}, Sub(c) Assert.False(c.Visible))
        End Using
        ' A value other than "Yes" or "No" hides only the alternate text boxes and leaves its
        ' labels shown.
        Using form = ShowPlan(altsel:="Maybe")
            Assert.All(New Control() {form.TextBox10, form.TextBox11, form.TextBox12, form.TextBox13, form.TextBox14, form.TextBox15}, Sub(c) Assert.False(c.Visible))
            Assert.All(New Control() {form.Label33, form.Label48, form.Label45, form.Label52, form.Label55, form.Label2}, Sub(c) Assert.True(c.Visible))
        End Using
        ' An empty alternate name blanks the alternate's name, position and heading labels.
        Using form = ShowPlan(alternate:="")
            Assert.Equal({"", "", ""}, {form.Label48.Text, form.Label45.Text, form.Label33.Text})
        End Using
    End Sub

    <Fact>
    Public Sub Convert_TogglesUnitsAndRebuildsTotals()
        Using form = ShowPlan(unit:="Lbs", fuelunit:="Lbs")
            ' The first press converts Lbs to Kgs, giving the same figures as a Lbs plan loaded
            ' for Kgs display.
            form.Button1.PerformClick()
            Assert.Equal({"Convert to Lbs", "Payload Kgs"}, {form.Button1.Text, form.Label35.Text})
            Assert.Equal({"454", "68", "522", "284", "806", "9072", "4082"}, Figures(form))
            ' Each press rounds, so 1000 Lbs comes back as Round(454 × 2.2046) = 1001.
            form.Button1.PerformClick()
            Assert.Equal({"Convert to Kgs", "Payload Lbs"}, {form.Button1.Text, form.Label35.Text})
            ' Converting back multiplies the rounded Kgs values: Round(68 × 2.2046) = 150,
            ' Round(284 × 2.2046) = 626, Round(9072 × 2.2046) = 20000 and Round(4082 × 2.2046) =
            ' 8999.
            Assert.Equal({"1001", "150", "1151", "626", "1777", "20000", "8999"}, Figures(form))
        End Using
    End Sub

    <Fact>
    Public Sub Print_RendersOnePageSheet()
        Using form = ShowPlan()
            ' PreviewPrintController keeps the rendered pages in memory instead of sending them to
            ' a printer.
            Dim preview As New PreviewPrintController()
            form.PrintDocument1.PrintController = preview
            form.PrintDocument1.Print()
            ' Exactly one page means the print handler stopped after its first page.
            Assert.Single(preview.GetPreviewPageInfo())
        End Using
    End Sub

    <Fact>
    Public Sub Lock_DisablesPrintAndClaimsClipboard()
        ' The clipboard is seeded first, so the later text can only have come from the running
        ' form.
        Clipboard.SetText("before")
        Using form = ShowPlan()
            Assert.False(form.PrintToolStripMenuItem.Enabled)
            Assert.True(form.Timer1.Enabled)
            ' The check polls for up to five seconds, pumping messages so that Timer1 ticks can
            ' run.
            Dim deadline = Date.Now.AddSeconds(5)
            Do While Clipboard.GetText() <> "DTO Software in use" AndAlso Date.Now < deadline
                Application.DoEvents()
            Loop
            Assert.Equal("DTO Software in use", Clipboard.GetText())
        End Using
    End Sub

    <Fact>
    Public Sub Back_StopsTimerAndClosesForm()
        ' There is no Using block, because the Back item closes and disposes the form itself.
        Dim form = ShowPlan()
        ' Closing disposes the timer, so its state is read as the form closes.
        Dim timerRunsOnClose As Boolean = True
        AddHandler form.FormClosing, Sub() timerRunsOnClose = form.Timer1.Enabled
        form.BackToolStripMenuItem.PerformClick()
        ' The handler saw the timer already stopped, so Back stops it before closing.
        Assert.False(timerRunsOnClose)
        Assert.True(form.IsDisposed)
    End Sub
End Class
