''' <summary>
''' Shows and prints a fuel and payload summary for one flight leg and an optional alternate, loaded
''' from a fixed file when the form opens. Load reads every value into the public fields, sums the
''' reserve parts, converts the weight figures into the display unit, and fills the labels and text
''' boxes. Button1 then switches those same fields between Kgs and Lbs. PrintPage draws whatever the
''' fields hold at that moment, so a printout always follows the last switch. Unlocked controls menu
''' printing and, when it is not "True", starts Timer1; the Back and End menu items stop Timer1
''' before leaving.
''' </summary>
Public Class Form4


    Public Payload(15) As Decimal
    Public Windspeeds(15) As Decimal
    Public From As String
    Public Arrive As String
    Public Alternate As String
    Public Winddirectionp As Decimal
    Public Approachfuelto As Decimal
    Public Approachfuela As Decimal
    Public InterFuel As Decimal
    Public Tempofuel As Decimal
    Public Tempod As Decimal
    Public Interd As Decimal
    Public Addfuel As Decimal
    Public RRfuel As Decimal
    ''' <summary>
    ''' Weight unit the figures are shown in, "Kgs" or "Lbs". Load compares it with Fuelunit, and
    ''' Button1 rewrites it on each switch.
    ''' </summary>
    Public Unit As String
    Public Unitoriginalp As String
    Public Unitoriginalf As String
    ''' <summary>
    ''' Unit the stored payload and fuel figures were written in. When it differs from Unit, Load
    ''' converts Payloadsp, Fuel, Fuela, Reserves and Disp into Unit.
    ''' </summary>
    Public Fuelunit As String
    Public Winddirection(36) As Decimal
    Public Winddirectiond(36) As Decimal
    Public Aircraft As String
    Public Lat1s As String
    Public Long1s As String
    Public Lat2s As String
    Public Long2s As String
    Public Lat3s As String
    Public Long3s As String
    Public Distance As Decimal
    Public Distancea As Decimal
    Public Title As String
    Public Fueltotals(15) As Decimal
    Public Var(15) As Decimal
    Public Varx(15) As String
    Public Labels As String
    Public Time As Decimal
    Public Timea As Decimal
    Public Times As String
    Public Timex(36, 15) As Decimal
    Public Timexa(36, 15) As Decimal
    Public Timexg(15) As String
    Public Timexag(15) As String
    Public Fuelatdest(15) As Decimal
    Public Fuelatalt(15) As Decimal
    Public Fuels(15) As Decimal
    Public Bearing As Decimal
    Public Bearinga As Decimal
    Public Bearingm As String
    Public Bearingam As String
    ''' <summary>
    ''' Read from the file. "Yes" shows the alternate row on screen and in print, and "No" hides the
    ''' alternate labels.
    ''' </summary>
    Public Altsel As String
    Public Payloadsp As Decimal
    Public Windspeed As Decimal
    Public Fuel As Decimal
    Public Fuela As Decimal
    Public Fixr As Decimal
    Public Varr As Decimal
    Public Disp As Decimal
    Public TAS As Decimal
    Public Fuelflow As Decimal
    ''' <summary>
    ''' Not read from the file. Load builds it as the sum of ten reserve and extra fuel parts,
    ''' before any unit conversion.
    ''' </summary>
    Public Reserves As Decimal
    Public Timeas As String
    Public Stagex As String
    Public Windspeeda As Decimal
    Public Winddirectiona As Decimal
    Public Fuelcapacity As Decimal
    ''' <summary>
    ''' Compared as text with "True". Any other value, including an empty one, leaves menu printing
    ''' off and starts Timer1.
    ''' </summary>
    Public Unlocked As String

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Button1.Focus()
        ' The path is fixed and fields are read in strict order, so this sequence must match the
        ' writer record for record. FileOpen and Input throw if the file is missing or short, and
        ' nothing here catches that; Finally still closes the file, so a later load can open it.
        FileOpen(1, "C:\Users\Public\Payload Graph.plg", OpenMode.Input, OpenAccess.Read)
        Try
            Input(1, Title)
            Input(1, Lat1s)
            Input(1, Long1s)
            Input(1, Lat2s)
            Input(1, Long2s)
            Input(1, Lat3s)
            Input(1, Long3s)
            Input(1, From)
            Input(1, Arrive)
            Input(1, Alternate)
            Input(1, Winddirectionp)
            Input(1, Approachfuelto)
            Input(1, Approachfuela)
            Input(1, InterFuel)
            Input(1, Tempofuel)
            Input(1, Addfuel)
            Input(1, RRfuel)
            Input(1, Unit)
            Input(1, Fuelunit)
            Input(1, Aircraft)
            Input(1, Distance)
            Input(1, Distancea)
            Input(1, Time)
            Input(1, Timea)
            Input(1, Bearing)
            Input(1, Bearinga)
            Input(1, Bearingm)
            Input(1, Bearingam)
            Input(1, Tempod)
            Input(1, Interd)
            Input(1, Altsel)
            Input(1, Windspeed)
            ' Time, Timea, Bearing, Distance, Bearinga and Distancea appear a second time in the
            ' record, and Winddirectionp appears twice as well. Each second read overwrites the
            ' first, so only the later values reach the display and the printout.
            Input(1, Time)
            Input(1, Timea)
            Input(1, Bearing)
            Input(1, Distance)
            Input(1, Bearinga)
            Input(1, Distancea)
            Input(1, Fuel)
            Input(1, Fuela)
            Input(1, Fixr)
            Input(1, Varr)
            Input(1, Disp)
            Input(1, TAS)
            Input(1, Fuelflow)
            Input(1, Winddirectionp)
            Input(1, Payloadsp)
            Input(1, Times)
            Input(1, Timeas)
            Input(1, Stagex)
            Input(1, Windspeeda)
            Input(1, Winddirectiona)
            Input(1, Unlocked)
        Finally
            FileClose()
        End Try
        ' The timer runs only for a record that is not unlocked. Its tick handler is the only code
        ' here that acts on it, and the Back and End menu items stop it.
        If Unlocked <> "True" Then
            Timer1.Enabled = True
            Timer1.Start()

        End If
        If Unlocked = "True" Then
            PrintToolStripMenuItem.Enabled = True
        Else
            PrintToolStripMenuItem.Enabled = False
        End If
        Label1.Text = Stagex
        ' Summed in the stored unit, so the whole total is converted at once below. Example: Fixr
        ' 300, Varr 100, Approachfuelto 200 and the rest 0 give Reserves 600.
        Reserves = Fixr + Varr + Approachfuelto + Approachfuela + InterFuel + Tempofuel + Tempod + Interd + Addfuel + RRfuel
        ' Stored in Kgs but shown in Lbs, so each figure is multiplied by 2.2046 and rounded.
        ' Example: Fuel 1000 becomes 2204.6, which rounds to 2205.
        If Fuelunit <> Unit And Fuelunit = "Kgs" Then
            Payloadsp = Math.Round(Payloadsp * 2.2046)
            Fuel = Math.Round(Fuel * 2.2046)
            Fuela = Math.Round(Fuela * 2.2046)
            Reserves = Math.Round(Reserves * 2.2046)
            Disp = Math.Round(Disp * 2.2046)
        End If
        ' Stored in Lbs but shown in Kgs, so each figure is divided instead. Example: Fuel 2205
        ' becomes about 1000.18, which rounds to 1000. When Fuelunit equals Unit, neither block
        ' runs and the figures stay as read.
        If Fuelunit <> Unit And Fuelunit = "Lbs" Then
            Payloadsp = Math.Round(Payloadsp / 2.2046)
            Fuel = Math.Round(Fuel / 2.2046)
            Fuela = Math.Round(Fuela / 2.2046)
            Reserves = Math.Round(Reserves / 2.2046)
            Disp = Math.Round(Disp / 2.2046)
        End If
        ' Both start equal to the display unit. Only Unitoriginalp is updated later, by Button1.
        Unitoriginalp = Unit
        Unitoriginalf = Unit
        ' The button text names the unit a click converts to, and Button1_Click picks its
        ' direction from this text, so the two must stay in step.
        If Unit = "Kgs" Then
            Button1.Text = "Convert to Lbs"
        Else
            Button1.Text = "Convert to Kgs"
        End If
        Label35.Text = "Payload " & Unit
        Label62.Text = Title
        Label46.Text = From
        Label47.Text = Arrive
        Label48.Text = Alternate
        ' These extra-fuel labels, and Label68 and Label70 below, show the values as read. Neither
        ' Load nor Button1 applies a unit conversion to them.
        Label50.Text = Approachfuelto
        Label51.Text = RRfuel
        Label52.Text = Approachfuela
        Label53.Text = InterFuel
        Label54.Text = Tempofuel
        Label55.Text = Addfuel
        Label56.Text = Aircraft
        Label43.Text = Lat1s & Long1s
        Label44.Text = Lat2s & Long2s
        ' In a single-line If, every statement after Else belongs to the Else branch. An empty
        ' alternate name therefore clears both Label45 and Label33.
        If Label48.Text <> "" Then Label45.Text = Lat3s & Long3s Else Label45.Text = "" : Label33.Text = ""
        Label68.Text = Interd
        Label70.Text = Tempod
        TextBox4.Text = TAS
        TextBox5.Text = Bearingm
        ' Pads the wind direction to three digits. Examples: 5 shows as "005 / 20", 45 as "045 /
        ' 20", and 270 as "270 / 20".
        If Winddirectionp < 100 Then
            If Winddirectionp < 10 Then
                TextBox6.Text = "00" & Winddirectionp & " / " & Windspeed
            Else
                TextBox6.Text = "0" & Winddirectionp & " / " & Windspeed
            End If
        Else
            TextBox6.Text = Winddirectionp & " / " & Windspeed
        End If
        ' Same three-digit padding for the alternate wind, using its own direction and speed
        ' fields.
        If Winddirectiona < 100 Then
            If Winddirectiona < 10 Then
                TextBox13.Text = "00" & Winddirectiona & " / " & Windspeeda
            Else
                TextBox13.Text = "0" & Winddirectiona & " / " & Windspeeda
            End If
        Else
            TextBox13.Text = Winddirectiona & " / " & Windspeeda
        End If
        TextBox7.Text = Distance
        TextBox8.Text = Times
        TextBox9.Text = Fuel
        TextBox15.Text = TAS
        TextBox14.Text = Bearingam
        TextBox12.Text = Distancea
        TextBox11.Text = Timeas
        TextBox10.Text = Fuela
        ' Flight fuel is Fuel plus Fuela, and the total adds Reserves. Example: 2205 + 800 flight
        ' fuel and 600 reserves give 3605.
        TextBox18.Text = Fuel + Fuela
        TextBox19.Text = Reserves
        TextBox20.Text = Reserves + Fuel + Fuela
        TextBox22.Text = Disp
        TextBox21.Text = Payloadsp
        ' Only "Yes" shows the alternate route boxes. Any other value hides them.
        If Altsel = "Yes" Then
            TextBox10.Visible = True
            TextBox11.Visible = True
            TextBox12.Visible = True
            TextBox13.Visible = True
            TextBox14.Visible = True
            TextBox15.Visible = True
            Label2.Visible = True
        Else
            TextBox10.Visible = False
            TextBox11.Visible = False
            TextBox12.Visible = False
            TextBox13.Visible = False
            TextBox14.Visible = False
            TextBox15.Visible = False
            Label2.Visible = False
        End If
        ' Label2 is set again here, so this block decides its final state. For a value that is
        ' neither "Yes" nor "No", the alternate text boxes stay hidden while these labels and
        ' Label2 are shown.
        If Altsel = "No" Then
            Label33.Visible = False
            Label48.Visible = False
            Label45.Visible = False
            Label39.Visible = False
            Label52.Visible = False
            Label40.Visible = False
            Label53.Visible = False
            Label41.Visible = False
            Label54.Visible = False
            Label42.Visible = False
            Label55.Visible = False
            Label2.Visible = False
        Else
            Label33.Visible = True
            Label48.Visible = True
            Label45.Visible = True
            Label39.Visible = True
            Label52.Visible = True
            Label40.Visible = True
            Label53.Visible = True
            Label41.Visible = True
            Label54.Visible = True
            Label42.Visible = True
            Label55.Visible = True
            Label2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The direction comes from the button text, which always names the target unit. Each branch
    ''' converts, refreshes the boxes and then flips the text for the next click.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If Button1.Text = "Convert to Kgs" Then
            Button1.Text = "Convert to Lbs"
            ' Each click converts the already rounded figures from the previous state. Repeated
            ' switching therefore rounds again every time. Example: 1000 Kgs becomes 2205 Lbs,
            ' then back to 1000 Kgs.
            Payloadsp = Math.Round(Payloadsp / 2.2046)
            Fuel = Math.Round(Fuel / 2.2046)
            Fuela = Math.Round(Fuela / 2.2046)
            Reserves = Math.Round(Reserves / 2.2046)
            Disp = Math.Round(Disp / 2.2046)
            TextBox21.Text = Payloadsp
            TextBox22.Text = Disp
            ' Totals are rebuilt from the converted parts instead of converting the old totals.
            ' This keeps the total box equal to the sum of the boxes shown.
            TextBox20.Text = Fuel + Fuela + Reserves
            TextBox19.Text = Reserves
            TextBox18.Text = Fuel + Fuela
            TextBox9.Text = Fuel
            TextBox10.Text = Fuela
            Unit = "Kgs"
            Label35.Text = "Payload " & Unit
            Unitoriginalp = Unit
        Else
            Button1.Text = "Convert to Kgs"
            Payloadsp = Math.Round(Payloadsp * 2.2046)
            Fuel = Math.Round(Fuel * 2.2046)
            Fuela = Math.Round(Fuela * 2.2046)
            Reserves = Math.Round(Reserves * 2.2046)
            Disp = Math.Round(Disp * 2.2046)
            TextBox21.Text = Payloadsp
            TextBox22.Text = Disp
            TextBox20.Text = Fuel + Fuela + Reserves
            TextBox19.Text = Reserves
            TextBox18.Text = Fuel + Fuela
            TextBox9.Text = Fuel
            TextBox10.Text = Fuela
            Unit = "Lbs"
            Label35.Text = "Payload " & Unit
            Unitoriginalp = Unit
        End If
    End Sub

    ''' <summary>
    ''' lmargin is the x position and rmargin the y position, in the printer page's default units.
    ''' Each value is drawn 2 units inside a box 30 high, at the same x as its box.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim font12 As New Font("ariel", 12, FontStyle.Regular)
        Dim lmargin As Integer = 50
        Dim rmargin As Integer = 30
        e.Graphics.DrawString(Title, font12, Brushes.Black, lmargin, rmargin)
        lmargin = 700
        e.Graphics.DrawString(Aircraft, font12, Brushes.Black, lmargin, rmargin)
        rmargin = rmargin + 40
        lmargin = 50
        e.Graphics.DrawString("From: " & From, font12, Brushes.Black, lmargin, rmargin)
        lmargin = lmargin + 245
        e.Graphics.DrawString("To: " & Arrive, font12, Brushes.Black, lmargin, rmargin)
        ' The alternate name goes at x 295 + 405 = 700, in line with the alternate coordinates and
        ' alternate extra fuel below.
        If Altsel = "Yes" Then
            lmargin = lmargin + 405
            e.Graphics.DrawString("Alternate: " & Alternate, font12, Brushes.Black, lmargin, rmargin)
        End If
        lmargin = 1020
        ' rmargin is 70 at this point, so the image spans y 40 to 70, between the title row and
        ' the route row.
        e.Graphics.DrawImage(PictureBox1.Image, lmargin, rmargin - 30, 112, 30)
        rmargin = rmargin + 20
        lmargin = 97
        e.Graphics.DrawString(Lat1s & " " & Long1s, font12, Brushes.Black, lmargin, rmargin)
        lmargin = lmargin + 226
        e.Graphics.DrawString(Lat2s & " " & Long2s, font12, Brushes.Black, lmargin, rmargin)
        lmargin = lmargin + 453
        If Altsel = "Yes" Then e.Graphics.DrawString(Lat3s & " " & Long3s, font12, Brushes.Black, lmargin, rmargin)
        rmargin = rmargin + 20
        lmargin = 295
        rmargin = rmargin + 40
        lmargin = 295
        ' The destination line uses Approachfuelto, Interd, Tempod and RRfuel. The alternate line
        ' below uses Approachfuela, InterFuel, Tempofuel and Addfuel.
        e.Graphics.DrawString("Extra Fuel: " & Approachfuelto & "     Inter: " & Interd & "     Tempo: " & Tempod & "     Add: " & RRfuel, font12, Brushes.Black, lmargin, rmargin)
        If Altsel = "Yes" Then
            lmargin = lmargin + 405
            e.Graphics.DrawString("Extra Fuel: " & Approachfuela & "     Inter: " & InterFuel & "     Tempo: " & Tempofuel & "     Add: " & Addfuel, font12, Brushes.Black, lmargin, rmargin)
        End If
        rmargin = rmargin + 100
        lmargin = 50
        ' The column headings start at x 250 and sit at 250, 320, 390, 490, 590 and 670. These
        ' match the x positions of the data boxes drawn in the next row.
        lmargin = lmargin + 100
        lmargin = lmargin + 100
        e.Graphics.DrawString("TAS", font12, Brushes.Black, lmargin, rmargin)
        lmargin = lmargin + 70
        e.Graphics.DrawString("Track", font12, Brushes.Black, lmargin, rmargin)
        lmargin = lmargin + 70
        e.Graphics.DrawString("Wind", font12, Brushes.Black, lmargin, rmargin)
        lmargin = lmargin + 100
        e.Graphics.DrawString("Distance", font12, Brushes.Black, lmargin, rmargin)
        lmargin = lmargin + 100
        e.Graphics.DrawString("Time", font12, Brushes.Black, lmargin, rmargin)
        lmargin = lmargin + 80
        ' Uses the current Unit, so the heading matches figures that Button1 may have converted.
        e.Graphics.DrawString("Fuel " & Unit, font12, Brushes.Black, lmargin, rmargin)
        lmargin = 50
        rmargin = rmargin + 20
        lmargin = lmargin + 70
        ' The stage label sits at x 120. The boxes then begin at 120 + 130 = 250, under the TAS
        ' heading.
        e.Graphics.DrawString(Stagex, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        lmargin = lmargin + 130
        e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 70, 30)
        e.Graphics.DrawString(TAS, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        lmargin = lmargin + 70
        e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 70, 30)
        e.Graphics.DrawString(Bearingm, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        lmargin = lmargin + 70
        If Winddirectionp < 100 Then
            If Winddirectionp < 10 Then
                e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
                e.Graphics.DrawString("00" & Winddirectionp & " / " & Windspeed, font12, Brushes.Black, lmargin + 2, rmargin + 2)
            Else
                e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
                e.Graphics.DrawString("0" & Winddirectionp & " / " & Windspeed, font12, Brushes.Black, lmargin + 2, rmargin + 2)
            End If
        Else
            e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
            e.Graphics.DrawString(Winddirectionp & " / " & Windspeed, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        End If
        lmargin = lmargin + 100
        e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
        e.Graphics.DrawString(Distance, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        lmargin = lmargin + 100
        e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 80, 30)
        e.Graphics.DrawString(Times, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        lmargin = lmargin + 80
        e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
        e.Graphics.DrawString(Fuel, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        lmargin = 50
        ' rmargin advances 50 whether or not the alternate row is drawn, so the totals column sits
        ' at the same height either way.
        rmargin = rmargin + 50
        If Altsel = "Yes" Then
            lmargin = lmargin + 70
            e.Graphics.DrawString("Alternate", font12, Brushes.Black, lmargin + 2, rmargin + 2)
            lmargin = lmargin + 130
            e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 70, 30)
            e.Graphics.DrawString(TAS, font12, Brushes.Black, lmargin + 2, rmargin + 2)
            lmargin = lmargin + 70
            e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 70, 30)
            e.Graphics.DrawString(Bearingam, font12, Brushes.Black, lmargin + 2, rmargin + 2)
            lmargin = lmargin + 70
            If Winddirectiona < 100 Then
                If Winddirectiona < 10 Then
                    e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
                    e.Graphics.DrawString("00" & Winddirectiona & " / " & Windspeeda, font12, Brushes.Black, lmargin + 2, rmargin + 2)
                Else
                    e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
                    e.Graphics.DrawString("0" & Winddirectiona & " / " & Windspeeda, font12, Brushes.Black, lmargin + 2, rmargin + 2)
                End If
            Else
                e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
                e.Graphics.DrawString(Winddirectiona & " / " & Windspeeda, font12, Brushes.Black, lmargin + 2, rmargin + 2)
            End If
            lmargin = lmargin + 100
            e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
            e.Graphics.DrawString(Distancea, font12, Brushes.Black, lmargin + 2, rmargin + 2)
            lmargin = lmargin + 100
            e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 80, 30)
            e.Graphics.DrawString(Timeas, font12, Brushes.Black, lmargin + 2, rmargin + 2)
            lmargin = lmargin + 80
            e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
            e.Graphics.DrawString(Fuela, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        End If
        ' The totals column boxes sit at x 670, the same column as the fuel figures above.
        lmargin = 450
        rmargin = rmargin + 50
        e.Graphics.DrawString("Flight Fuel", font12, Brushes.Black, lmargin, rmargin)
        lmargin = 670
        e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
        e.Graphics.DrawString(Fuel + Fuela, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        rmargin = rmargin + 50
        lmargin = 350
        e.Graphics.DrawString("Reserves + Hold / Extra/Add Fuel", font12, Brushes.Black, lmargin, rmargin)
        lmargin = 670
        e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
        e.Graphics.DrawString(Reserves, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        rmargin = rmargin + 50
        lmargin = 450
        e.Graphics.DrawString("Total Fuel", font12, Brushes.Black, lmargin, rmargin)
        lmargin = 670
        e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
        ' This is the same sum as the total box on screen, built from the current converted
        ' fields.
        e.Graphics.DrawString(Fuel + Fuela + Reserves, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        rmargin = rmargin + 50
        lmargin = 450
        e.Graphics.DrawString("    Useful Load", font12, Brushes.Black, lmargin, rmargin)
        lmargin = 670
        e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
        e.Graphics.DrawString(Disp, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        rmargin = rmargin + 50
        lmargin = 450
        e.Graphics.DrawString("Payload " & Unit, font12, Brushes.Black, lmargin, rmargin)
        lmargin = 670
        e.Graphics.DrawRectangle(Pens.Black, lmargin, rmargin, 100, 30)
        e.Graphics.DrawString(Payloadsp, font12, Brushes.Black, lmargin + 2, rmargin + 2)
        ' Only the font is created here. The pens and brushes are shared stock objects and are not
        ' disposed.
        font12.Dispose()
    End Sub

    ''' <summary>
    ''' Seeds the dialog with the document's current settings so the previous choice is preselected.
    ''' On OK, it forces landscape and Print raises PrintPage. The Unlocked value is not checked
    ''' here.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.DefaultPageSettings.Landscape = True
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Same print path as Button2. It can be reached only when Load enabled this menu item for an
    ''' unlocked record.
    ''' </summary>
    Private Sub PrintToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintToolStripMenuItem.Click
        PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.DefaultPageSettings.Landscape = True
            PrintDocument1.Print()
        End If
    End Sub

    Private Sub Label24_Click(sender As Object, e As EventArgs)

    End Sub


    ''' <summary>
    ''' Stops the timer before closing so no tick runs against a closed form.
    ''' </summary>
    Private Sub BackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackToolStripMenuItem.Click
        Timer1.Stop()
        Timer1.Enabled = False
        Me.Close()
    End Sub


    ''' <summary>
    ''' End stops the whole application at once, after the timer is halted.
    ''' </summary>
    Private Sub EndToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EndToolStripMenuItem.Click
        Timer1.Stop()
        Timer1.Enabled = False
        End
    End Sub

    Private Sub Label27_Click(sender As Object, e As EventArgs) Handles Label27.Click

    End Sub

    ''' <summary>
    ''' While the timer runs, each tick replaces the clipboard contents with a fixed message,
    ''' overwriting anything copied in between.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Clipboard.SetText("DTO Software in use")
    End Sub
End Class
