''' <summary>
''' Replays a semicolon-separated recording of a vehicle run in one form. The header is read first
''' so the user can pick which numbered columns hold time, speed, an extra channel, car X/Y and two
''' object X/Y pairs. Every data row is then loaded into the shared table daten, with per-column
''' limits kept in DatMin/DatMax. From those limits the form draws bar charts of speed and the extra
''' channel, a route map with object markers, and a zoomable driving view. Two independent timers
''' replay the run: RouteTimer moves a marker along the whole map, and MalTimer moves one inside a
''' chosen row range of the driving view while reporting object distances. The needed order is
''' choose file, enter column numbers and press VariablenKnopf, then play; the play buttons do
''' nothing while Takt, the mean row interval, is still 0.
''' </summary>
Public Class Form1
    ', Datei: Form1.vb
    'In diesem Programm soll ich versuchen ein Abspuelprogramm mit Balkendiagramm fuer CSV-Dateien zu programmieren.
    ' Dieses Programm ist Vorlage zum nachfolgenden Abspielprogramm
    ' Das Startprogramm laedt die Datenimport, scanet die Variablen, gibt die Werte aus, bestimmt die scalierung der Daten, erstellt das Balkendiagram und startet den Abspielvorgang

    ' Angefangen Programmierung:                             4. Juli 2016
    ' Letzte Aenderung:     7.Juli 2020
    ' Hier wird die erste minimal funktionsfähige Version erstellt.
    ' In der ersten Version 2020 funktioniert bis jetzt die Anzeige der Kurve als Balkendiagramm, eine Anzeige auf der Karte in Punktform, die Kontrolle laden-abspielen-pause-stop. Ausgabe von Zeit, x,y, Geschwindigkeit

    ' In der Version vom 29. Juni 2017 habe ich versucht das Programm um X und Y vom Transporter sowie den Abstand des ausgewählten Transporters zu einem Objekt oder zu einer Ampel auf der karte darzustellen.
    ' In der Version vom 1. Januar 2017 funktioniert die Darstellung von Zeit und speed, sowie von x und y auf der Karte
    ' in der Version vom 4. Juli 2016 funktioniert das Ausgeben der Zeit und speed

    ' Programm funktioniert hier im Formular
    ' Variablen deklarieren
    ' Dimenstion für die Bilder
    ' Daten Bidmap erstellen, hier werden nur die variablen aufgezeichnet
    Dim maxbreit As Integer = 2000
    Dim maxhoch As Integer = 800
    ''' <summary>
    ''' Width in pixels shared by the speed chart, the extra-channel chart and the driving view;
    ''' Form1_Load sets it from the form width.
    ''' </summary>
    Dim speedbreit As Integer
    Dim speedhoch As Integer
    ''' <summary>
    ''' Number of data rows that fall on one chart column; set after loading so the whole run fits
    ''' into speedbreit columns.
    ''' </summary>
    Dim SpeedUnitX As Integer
    Dim SpeedFaktorY As Double

    ''' <summary>
    ''' Bitmap behind SpeedPictureBox; the speed bars are written into it pixel by pixel.
    ''' </summary>
    Dim MalBild As New Bitmap(maxbreit, maxhoch)
    Dim MalBildGrafik As Graphics = Graphics.FromImage(MalBild)


    ' Bitmap für die Zusatzwerte
    Dim MalZusatz As New Bitmap(maxbreit, maxhoch)
    ''' <summary>
    ''' Bitmap and Graphics for the extra channel, filled the same way as the speed chart.
    ''' </summary>
    Dim MalZusatzGrafik As Graphics = Graphics.FromImage(MalZusatz)
    Dim zusatzfaktory As Double

    ' Bitmap für die Karte und das Auto
    Dim MalKarte As New Bitmap(maxbreit, maxhoch)
    Dim MalKarteGrafik As Graphics = Graphics.FromImage(MalKarte)
    ''' <summary>
    ''' Size of the visible map area, used as the origin for the mirrored X and the upward Y when
    ''' mapping data to pixels.
    ''' </summary>
    Dim kartebreit As Integer
    Dim kartehoch As Integer
    Dim kartepen As Pen = New Pen(Color.Black)
    Dim kartepenKreis As Pen = New Pen(Color.Red)
    Dim ObjektPen As Pen = New Pen(Color.Blue)
    Dim Objekt2Pen As Pen = New Pen(Color.OrangeRed)
    ''' <summary>
    ''' Pixels per data unit on the map. The route, both objects and the replay marker all use these
    ''' factors together with DatMin(4) and DatMin(5).
    ''' </summary>
    Dim faktorkarteX As Double
    Dim faktorkarteY As Double

    ' Die Abstandsanziege
    Dim MalFahren As New Bitmap(maxbreit, maxhoch)
    Dim MalFahrenGrafik As Graphics = Graphics.FromImage(MalFahren)
    Dim fahrenhoch As Integer
    Dim fahrenbreit As Integer
    ''' <summary>
    ''' Data limits of the driving view. They can be narrower than DatMin/DatMax, which is how the
    ''' view zooms into a row range.
    ''' </summary>
    Dim MalXMax As Double
    Dim MalXMin As Double
    Dim MalYMax As Double
    Dim MalYMin As Double
    Dim AbstandPen As Pen = New Pen(Color.LimeGreen)

    'Variablen für das Laden
    Dim Datenok As Boolean
    ''' <summary>
    ''' daten holds 2,000,001 rows by 10 columns of Double, about 160 MB allocated together with the
    ''' form. Row 0 and column 0 stay unused because laden fills from index 1.
    ''' </summary>
    Dim maxzeile As Integer = 2000000
    Dim maxspalte As Integer = 9
    Dim daten(maxzeile, maxspalte) As Double
    ''' <summary>
    ''' Number of rows actually loaded; every loop and clamp over daten stops here.
    ''' </summary>
    Dim NDaten As Integer
    ''' <summary>
    ''' Per-column limits, indexed like the columns 1..9 of daten.
    ''' </summary>
    Dim DatMax(maxspalte) As Double
    Dim DatMin(maxspalte) As Double

    ' Variablen für das Abspielen
    Dim RouteAktiv As Boolean = False
    ''' <summary>
    ''' Current row of the map replay, moved by Schrittroute on every RouteTimer tick.
    ''' </summary>
    Dim WoRoute As Integer
    Dim Schrittroute As Integer
    ''' <summary>
    ''' Mean milliseconds between two rows, computed by laden; it stays 0 until a file is loaded,
    ''' which is what the play buttons test.
    ''' </summary>
    Dim Takt As Double
    ''' <summary>
    ''' RouteTimer interval in ms, also the tick length used in the map step formula.
    ''' </summary>
    Dim Timertakt As Integer = 200

    ' Variablen für das Malen
    Dim MalenAktiv As Boolean = False
    ''' <summary>
    ''' Current row of the driving-view replay, kept between StartSprungBox and StoppSprungBox.
    ''' </summary>
    Dim WoMalen As Integer
    Dim schrittMalen As Integer
    Dim FaktormalenX As Double
    Dim FaktorMalenY As Double
    ''' <summary>
    ''' Tick length in ms that the driving-view step formula counts with.
    ''' </summary>
    Dim MalTimerTakt As Integer = 200

    ''' <summary>
    ''' Lays out every chart and label relative to the current form size and the settings box, and
    ''' hands each picture box its backing bitmap.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load


        ' umformen des Images für die abstandsanzeige und die Karte
        speedbreit = Size.Width - EinstellungBox.Width - 100
        speedhoch = 100

        ' The settings box sits 20 px from the right edge, and the map is placed below it.
        EinstellungBox.Location = New Point(Size.Width - EinstellungBox.Width - 20, 30)

        MalBildGrafik.Clear(Color.White)


        ' The map is narrowed by the Y label width so that label fits left of it inside the
        ' settings box column.
        kartebreit = EinstellungBox.Width - 20 - KarteyMinLabel.Width
        kartehoch = Size.Height - EinstellungBox.Height - 150
        MalKarteGrafik.Clear(Color.White)
        ' Schalten der Anzeige für die Geschwindigkeit und den Zusatzkanal'

        SpeedPictureBox.Image = MalBild
        SpeedPictureBox.Size = New Size(speedbreit, speedhoch)
        ' The extra chart sits at y 30 with the same 100 px height, so the speed chart starts
        ' below it at y 150.
        SpeedPictureBox.Location = New Point(50, 50 + speedhoch)


        ' Axis labels sit 10 px left of the chart, max flush with the top edge and min flush with
        ' the bottom edge.
        SpeedMaxLabel.Location = New Point(50 - SpeedMaxLabel.Size.Width - 10, 50 + speedhoch)
        SpeedMinLabel.Location = New Point(50 - SpeedMinLabel.Size.Width - 10, SpeedPictureBox.Location.Y + SpeedPictureBox.Height - SpeedMinLabel.Height)
        ' Centres the title over the chart using half of each width.
        SpeedTitellabel.Location = New Point(SpeedPictureBox.Location.X + CInt(SpeedPictureBox.Width / 2) - CInt(SpeedTitellabel.Width / 2), SpeedPictureBox.Location.Y - SpeedTitellabel.Height - 5)
        ZeitMinLabel.Location = New Point(SpeedPictureBox.Location.X, SpeedPictureBox.Location.Y + speedhoch + 5)
        ZeitMaxLabel.Location = New Point(SpeedPictureBox.Location.X + speedbreit - ZeitMaxLabel.Width, SpeedPictureBox.Location.Y + speedhoch + 5)

        ZeitMittLabel.Location = New Point(SpeedPictureBox.Location.X + CInt(SpeedPictureBox.Width / 2) - CInt(ZeitMittLabel.Width / 2), SpeedPictureBox.Location.Y + speedhoch + 5)


        ZusatzPictureBox.Image = MalZusatz
        ZusatzPictureBox.Size = New Size(speedbreit, speedhoch)
        ZusatzPictureBox.Location = New Point(50, 30)

        ZusatzMaxLabel.Location = New Point(50 - ZusatzMaxLabel.Size.Width - 10, 30)
        ZusatzMinLabel.Location = New Point(50 - ZusatzMinLabel.Size.Width - 10, ZusatzPictureBox.Location.Y + ZusatzPictureBox.Height - ZusatzMinLabel.Height)


        'schalten der Anzeige des Zusatzkanals
        ZusatzTitelLabel.Location = New Point(ZusatzPictureBox.Location.X + CInt(ZusatzPictureBox.Width / 2) - CInt(ZusatzTitelLabel.Width / 2), ZusatzPictureBox.Location.Y - ZusatzTitelLabel.Height - 5)
        MalZusatzGrafik.Clear(Color.White)

        ' Karte schalten
        KartePictureBox.Image = MalKarte
        KartePictureBox.Size = New Size(kartebreit, kartehoch)
        ' The map starts right of the Y labels, 30 px below the settings box.
        KartePictureBox.Location = New Point(EinstellungBox.Location.X + 10 + KarteYMaxLabel.Width, EinstellungBox.Location.Y + EinstellungBox.Height + 30)

        Kartexminlabel.Location = New Point(KartePictureBox.Location.X, KartePictureBox.Location.Y + KartePictureBox.Height + 10)
        KartexMaxLabel.Location = New Point(KartePictureBox.Location.X + KartePictureBox.Width - KartexMaxLabel.Width, KartePictureBox.Location.Y + KartePictureBox.Height + 10)
        KarteyMinLabel.Location = New Point(EinstellungBox.Location.X, KartePictureBox.Location.Y + KartePictureBox.Height - KarteyMinLabel.Height)
        KarteYMaxLabel.Location = New Point(EinstellungBox.Location.X, KartePictureBox.Location.Y)


        'Takt für den Wiedergabetimer setzen
        RouteTimer.Interval = Timertakt

        ' Fahrsimulation malen
        FahrGroupBox.Location = New Point(SpeedPictureBox.Location.X, SpeedPictureBox.Location.Y + SpeedPictureBox.Height + 40)
        ' The driving view goes below FahrGroupBox and takes the remaining height down to 100 px
        ' above the form bottom.
        FahrenPictureBox.Location = New Point(SpeedPictureBox.Location.X, FahrGroupBox.Location.Y + FahrGroupBox.Height + 30)
        FahrenPictureBox.Width = speedbreit
        fahrenhoch = Size.Height - FahrenPictureBox.Location.Y - 100
        fahrenbreit = speedbreit
        FahrenPictureBox.Height = fahrenhoch
        ' Only the visible part of the driving bitmap is painted white here.
        MalFahrenGrafik.FillRectangle(Brushes.White, 0, 0, speedbreit, FahrenPictureBox.Height)
        FahrenPictureBox.Image = MalFahren

        FahrMaxYLabel.Location = New Point(SpeedMinLabel.Location.X, FahrenPictureBox.Location.Y)
        FahrMinYLabel.Location = New Point(SpeedMinLabel.Location.X, FahrenPictureBox.Location.Y + FahrenPictureBox.Height - FahrMinYLabel.Height)
        FahrMinXLabel.Location = New Point(FahrenPictureBox.Location.X, FahrenPictureBox.Location.Y + FahrenPictureBox.Height + 10)
        FahrMaxXLabel.Location = New Point(FahrenPictureBox.Location.X + FahrenPictureBox.Width - FahrMaxXLabel.Width, FahrenPictureBox.Location.Y + FahrenPictureBox.Height + 10)
        ' Neutral scale until a file is loaded and real limits are known.
        FaktormalenX = 1
        FaktorMalenY = 1
    End Sub

    ''' <summary>
    ''' Only opens the dialog; the header is read in LadeDialog_FileOk, and the rows are loaded
    ''' later by VariablenKnopf.
    ''' </summary>
    Private Sub LadeKnopf_Click(sender As Object, e As EventArgs) Handles LadeKnopf.Click
        ' Load CSV-Datei'
        LadeDialog.FileName = "*.csv"
        LadeDialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' Advances WoRoute by Schrittroute, which is negative after Back, then redraws the whole map
    ''' with the marker at the new row.
    ''' </summary>
    Private Sub RouteTimer_Tick(sender As Object, e As EventArgs) Handles RouteTimer.Tick

        ' Ausgabe der weiteren Werte des Abspielvorgangs'
        WoRoute = WoRoute + Schrittroute
        ' Clamping keeps the marker at the first or last row while the timer keeps ticking, so a
        ' run simply stops at the ends.
        If WoRoute < 1 Then WoRoute = 1
        If WoRoute > NDaten Then WoRoute = NDaten
        ' Clearing erases the old marker, so the route and the objects must be drawn again each
        ' tick.
        MalKarteGrafik.Clear(Color.White)
        ' Map X is mirrored and Y grows upward. Example: DatMin(4)=0, DatMax(4)=500 and width 250
        ' give factor 0.5, so x=100 lands at 250-50=200 and the largest x at pixel 0.
        Dim xalt As Integer = (kartebreit - Fix((daten(1, 4) - DatMin(4)) * faktorkarteX))
        Dim xneu As Integer
        Dim yalt As Integer = (kartehoch - Fix((daten(1, 5) - DatMin(5)) * faktorkarteY))
        Dim yneu As Integer
        ' The route uses every 100th row here, coarser than the every-10th drawing after loading,
        ' which keeps each tick cheap.
        For i = 2 To NDaten Step 100
            xneu = (kartebreit - Fix((daten(i, 4) - DatMin(4)) * faktorkarteX))
            yneu = (kartehoch - Fix((daten(i, 5) - DatMin(5)) * faktorkarteY))

            MalKarteGrafik.DrawLine(kartepen, xalt, yalt, xneu, yneu)
            xalt = xneu
            yalt = yneu
        Next

        ' Anzeige von Objekt
        For i = 2 To NDaten Step 100
            ' Object coordinates are scaled with the car's minima, so objects and car share one
            ' frame.
            xalt = (kartebreit - Fix((daten(i, 6) - DatMin(4)) * faktorkarteX))
            yalt = (kartehoch - Fix((daten(i, 7) - DatMin(5)) * faktorkarteY))
            ' A zero in either coordinate means no object in that row, and no marker is drawn.
            If daten(i, 6) <> 0 And daten(i, 7) <> 0 Then
                MalKarteGrafik.DrawRectangle(ObjektPen, xalt - 10, yalt - 10, 20, 20)
            End If
        Next

        ' Anzeige von 2. Objekt
        For i = 2 To NDaten Step 100
            xalt = (kartebreit - Fix((daten(i, 8) - DatMin(4)) * faktorkarteX))
            yalt = (kartehoch - Fix((daten(i, 9) - DatMin(5)) * faktorkarteY))
            If daten(i, 8) <> 0 And daten(i, 9) <> 0 Then
                MalKarteGrafik.DrawRectangle(Objekt2Pen, xalt - 10, yalt - 10, 20, 20)
            End If
        Next


        ' The red circle marks the current replay row.
        xalt = (kartebreit - Fix((daten(WoRoute, 4) - DatMin(4)) * faktorkarteX))
        yalt = (kartehoch - Fix((daten(WoRoute, 5) - DatMin(5)) * faktorkarteY))
        MalKarteGrafik.DrawEllipse(kartepenKreis, xalt - 5, yalt - 5, 10, 10)
        KartePictureBox.Image = MalKarte

        ' The time column is in ms, so 12345 is shown as 12.345 s together with the row number.
        AktSekundeLabel.Text = (daten(WoRoute, 1) / 1000).ToString("F3") & " s, Zeile " & WoRoute
    End Sub

    Private Sub PlayKnopf_Click(sender As Object, e As EventArgs) Handles PlayKnopf.Click
        ' The first press starts at the row in sprungBox. Later presses keep the position and only
        ' refresh the step, which also turns a backward run forward again and picks up a changed
        ' factor. Before a file is loaded Takt is 0 and no step can be formed, so Play does
        ' nothing.
        If Takt <= 0 Then Exit Sub
        If RouteAktiv = False Then
            ' Play button startet den Timer der Route'
            RouteAktiv = True
            ' Val of empty or non-numeric text is 0; the first tick then clamps the row up to 1.
            WoRoute = Val(sprungBox.Text)
            ' Example: Takt 10 ms and factor 1 give 1*200/10 = 20 rows per 200 ms tick, which is
            ' real time; factor 2 gives 40. With Takt 500 ms and factor 1, Fix(0.4) is 0 and the
            ' marker stays put.
            Schrittroute = Fix(Val(PlayFaktorBox.Text) * Timertakt / Takt) ' Hier ist die Geschwindigkeit Timerschritt mal Playfaktor und programmtakt
            RouteTimer.Enabled = True
        Else
            Schrittroute = Fix(Val(PlayFaktorBox.Text) * Timertakt / Takt)
            RouteTimer.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' RouteAktiv and WoRoute are kept, so the next Play resumes from the same row.
    ''' </summary>
    Private Sub PauseKnopf_Click(sender As Object, e As EventArgs) Handles PauseKnopf.Click
        ' Pauseknopf stoppt den Timer und friert das Icon ein'
        RouteTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' With RouteAktiv False, the next Play starts again from the row in sprungBox and Back is
    ''' ignored.
    ''' </summary>
    Private Sub AnfangKnopf_Click(sender As Object, e As EventArgs) Handles AnfangKnopf.Click
        'Anfangsknopf stoppt den Timer und aktiviert erneutes laden von daten'
        RouteTimer.Enabled = False
        RouteAktiv = False
    End Sub

    ''' <summary>
    ''' Uses the same step as Play but negated; before the first Play it does nothing.
    ''' </summary>
    Private Sub BackKnopf_Click(sender As Object, e As EventArgs) Handles BackKnopf.Click
        ' Backknopf laesst den Timer laufen mit negativen Takt'
        If RouteAktiv = True Then
            Schrittroute = -1 * Fix(Val(PlayFaktorBox.Text) * Timertakt / Takt)
            RouteTimer.Enabled = True
        End If
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    ''' <summary>
    ''' Rescales the driving view from the limits shown in the four Fahr labels, redraws the curve
    ''' for the Start..Stopp rows, and places car and objects at WoMalen.
    ''' </summary>
    Private Sub SkalierKnopf_Click(sender As Object, e As EventArgs) Handles SkalierKnopf.Click
        ' Hier wird das Skalieren der Balkenanzeige vorgezogen'
        If Takt <= 0 Then Exit Sub
        ' The X axis is mirrored, so the left label FahrMinXLabel holds the largest X and is read
        ' back into MalXMax. The values were written with CInt, so they come back as whole
        ' numbers.
        MalXMax = Val(FahrMinXLabel.Text)
        MalYMax = Val(FahrMaxYLabel.Text)


        MalXMin = Val(FahrMaxXLabel.Text)
        MalYMin = Val(FahrMinYLabel.Text)
        ' Equal limits would divide by zero, so the factor falls back to 1.
        If MalXMax = MalXMin Then
            FaktormalenX = 1
        Else
            FaktormalenX = FahrenPictureBox.Width / (MalXMax - MalXMin)
        End If
        If MalYMax = MalYMin Then
            FaktorMalenY = 1
        Else
            FaktorMalenY = FahrenPictureBox.Height / (MalYMax - MalYMin)
        End If


        MalFahrenGrafik.Clear(Color.White)
        Dim i, xalt, xneu, yalt, yneu As Integer
        ' The box text is converted implicitly to a row index, so both boxes must hold rows within
        ' 1..NDaten.
        xalt = (fahrenbreit - Fix((daten(StartSprungBox.Text, 4) - MalXMin) * FaktormalenX))
        yalt = (fahrenhoch - Fix((daten(StartSprungBox.Text, 5) - MalYMin) * FaktorMalenY))
        ' Every 10th row of the chosen range forms the curve.
        For i = StartSprungBox.Text To StoppSprungBox.Text Step 10
            xneu = (fahrenbreit - Fix((daten(i, 4) - MalXMin) * FaktormalenX))
            yneu = (fahrenhoch - Fix((daten(i, 5) - MalYMin) * FaktorMalenY))
            MalFahrenGrafik.DrawLine(kartepen, xalt, yalt, xneu, yneu)
            xalt = xneu
            yalt = yneu
        Next
        ' Keeps the car marker inside the newly chosen range.
        If WoMalen < Val(StartSprungBox.Text) Then WoMalen = Val(StartSprungBox.Text)
        If WoMalen > Val(StoppSprungBox.Text) Then WoMalen = Val(StoppSprungBox.Text)
        ' Position Auto
        xalt = (fahrenbreit - Fix((daten(WoMalen, 4) - MalXMin) * FaktormalenX))
        yalt = (fahrenhoch - Fix((daten(WoMalen, 5) - MalYMin) * FaktorMalenY))
        MalFahrenGrafik.DrawEllipse(kartepenKreis, xalt - 5, yalt - 5, 10, 10)
        ' Position Objekt 1
        xneu = (fahrenbreit - Fix((daten(WoMalen, 6) - MalXMin) * FaktormalenX))
        yneu = (fahrenhoch - Fix((daten(WoMalen, 7) - MalYMin) * FaktorMalenY))
        ' Objects are drawn only when both coordinates are non-zero, as 10 px squares, half the
        ' size used on the map.
        If daten(WoMalen, 6) <> 0 And daten(WoMalen, 7) <> 0 Then MalFahrenGrafik.DrawRectangle(ObjektPen, xneu - 5, yneu - 5, 10, 10)
        ' Position Objekt 2
        xneu = (fahrenbreit - Fix((daten(WoMalen, 8) - MalXMin) * FaktormalenX))
        yneu = (fahrenhoch - Fix((daten(WoMalen, 9) - MalYMin) * FaktorMalenY))
        If daten(WoMalen, 8) <> 0 And daten(WoMalen, 9) <> 0 Then MalFahrenGrafik.DrawRectangle(Objekt2Pen, xneu - 5, yneu - 5, 10, 10)


        ' MalTimer stays off; MalPlayKnopf resumes with this scale, and the step is refreshed on
        ' that press.
        MalenAktiv = True
        schrittMalen = Fix(Val(MalSpielfaktorbox.Text) * MalTimerTakt / Takt)
        FahrenPictureBox.Image = MalFahren
    End Sub

    Private Sub MalPlayKnopf_Click(sender As Object, e As EventArgs) Handles MalPlayKnopf.Click
        ' hier ist die abhängigkeit des malens vom Abspielen der karte
        If Takt <= 0 Then Exit Sub
        If MalenAktiv = False Then
            Dim Zeile As Integer
            Dim Startzeile As Integer = Val(StartSprungBox.Text)
            Dim Stoppzeile As Integer = Val(StoppSprungBox.Text)
            ' zuerst einmal das skalieren der Achsen des Balkendiagrams übernehmen
            MalXMax = daten(Startzeile, 4)
            MalXMin = daten(Startzeile, 4)
            MalYMax = daten(Startzeile, 5)
            MalYMin = daten(Startzeile, 5)
            For Zeile = Startzeile To Stoppzeile
                If daten(Zeile, 4) > MalXMax Then MalXMax = daten(Zeile, 4)
                If daten(Zeile, 5) > MalYMax Then MalYMax = daten(Zeile, 5)
                If daten(Zeile, 4) < MalXMin Then MalXMin = daten(Zeile, 4)
                If daten(Zeile, 5) < MalYMin Then MalYMin = daten(Zeile, 5)
            Next
            ' Written crosswise because the X axis is mirrored: the left label gets the maximum.
            FahrMinXLabel.Text = CInt(MalXMax)
            FahrMinYLabel.Text = CInt(MalYMin)
            FahrMaxXLabel.Text = CInt(MalXMin)
            FahrMaxYLabel.Text = CInt(MalYMax)

            If MalXMax = MalXMin Then
                FaktormalenX = 1
            Else
                FaktormalenX = FahrenPictureBox.Width / (MalXMax - MalXMin)
            End If
            If MalYMax = MalYMin Then
                FaktorMalenY = 1
            Else
                FaktorMalenY = FahrenPictureBox.Height / (MalYMax - MalYMin)
            End If

            MalenAktiv = True
            WoMalen = Val(StartSprungBox.Text)
            schrittMalen = Fix(Val(MalSpielfaktorbox.Text) * MalTimerTakt / Takt)
            MalTimer.Enabled = True
        Else
            ' Later presses keep WoMalen and the scale, restart the timer and refresh the step,
            ' which also turns a backward run forward.
            MalTimer.Enabled = True
            schrittMalen = Fix(Val(MalSpielfaktorbox.Text) * MalTimerTakt / Takt)
        End If
    End Sub


    Private Sub MalPauseKnopf_Click(sender As Object, e As EventArgs) Handles MalPauseKnopf.Click
        MalTimer.Enabled = False
    End Sub

    ''' <summary>
    ''' Negates the same step as MalPlayKnopf and runs the timer; ignored while MalenAktiv is False.
    ''' </summary>
    Private Sub MalBackKnopf_Click(sender As Object, e As EventArgs) Handles MalBackKnopf.Click
        If MalenAktiv = True Then
            schrittMalen = -1 * Fix(Val(MalSpielfaktorbox.Text) * MalTimerTakt / Takt)
            MalTimer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Moves WoMalen, redraws the curve for the current row range, then the car, both objects with
    ''' green distance lines, and the distance and speed labels.
    ''' </summary>
    Private Sub MalTimer_Tick(sender As Object, e As EventArgs) Handles MalTimer.Tick

        WoMalen = WoMalen + schrittMalen
        ' The range is read from the boxes on every tick, so edits take effect at once, while the
        ' scale only changes through SkalierKnopf or a load.
        If WoMalen < Val(StartSprungBox.Text) Then WoMalen = Val(StartSprungBox.Text)
        If WoMalen > Val(StoppSprungBox.Text) Then WoMalen = Val(StoppSprungBox.Text)
        ' Malen der Kurve
        MalFahrenGrafik.Clear(Color.White)
        Dim xalt As Integer
        Dim xneu As Integer
        Dim yneu As Integer
        Dim yalt As Integer
        Dim objektabstand As Double
        Dim Startzeile As Integer = Val(StartSprungBox.Text)
        Dim Stoppzeile As Integer = Val(StoppSprungBox.Text)
        ' Startwert:
        xalt = (fahrenbreit - Fix((daten(Startzeile, 4) - MalXMin) * FaktormalenX))
        yalt = (fahrenhoch - Fix((daten(Startzeile, 5) - MalYMin) * FaktorMalenY))
        ' The curve uses every 10th row after the start, so it may end up to 9 rows short of
        ' Stoppzeile.
        For i = (Startzeile + 1) To Stoppzeile Step 10
            xneu = (fahrenbreit - Fix((daten(i, 4) - MalXMin) * FaktormalenX))
            yneu = (fahrenhoch - Fix((daten(i, 5) - MalYMin) * FaktorMalenY))
            MalFahrenGrafik.DrawLine(kartepen, xalt, yalt, xneu, yneu)
            xalt = xneu
            yalt = yneu
        Next
        ' Auto
        xalt = (fahrenbreit - Fix((daten(WoMalen, 4) - MalXMin) * FaktormalenX))
        yalt = (fahrenhoch - Fix((daten(WoMalen, 5) - MalYMin) * FaktorMalenY))
        MalFahrenGrafik.DrawEllipse(kartepenKreis, xalt - 5, yalt - 5, 10, 10)
        ' Raw data values, not pixels.
        XwertLabel.Text = daten(WoMalen, 4).ToString
        YWertLabel.Text = daten(WoMalen, 5).ToString
        'Objekt 1
        xneu = (fahrenbreit - Fix((daten(WoMalen, 6) - MalXMin) * FaktormalenX))
        yneu = (fahrenhoch - Fix((daten(WoMalen, 7) - MalYMin) * FaktorMalenY))
        If daten(WoMalen, 6) <> 0 And daten(WoMalen, 7) <> 0 Then
            ' Straight-line distance in data units. Example: car (10,20) and object (13,24) give
            ' sqrt(9+16) = 5.0.
            objektabstand = Math.Sqrt((daten(WoMalen, 6) - daten(WoMalen, 4)) ^ 2 + (daten(WoMalen, 7) - daten(WoMalen, 5)) ^ 2)
            MalFahrenGrafik.DrawRectangle(ObjektPen, xneu - 5, yneu - 5, 10, 10)
            MalFahrenGrafik.DrawLine(AbstandPen, xalt, yalt, xneu, yneu)
            ' The label prints column 2 with one decimal; the speed appears in both branches.
            AbstandLabel.Text = "Abstand " & objektabstand.ToString("F1") & " m, v = " & daten(WoMalen, 2).ToString("F1") & " km/h"
        Else
            AbstandLabel.Text = "Abstand nicht def., v = " & daten(WoMalen, 2).ToString("F1") & " km/h"
        End If
        ' Objekt 2
        xneu = (fahrenbreit - Fix((daten(WoMalen, 8) - MalXMin) * FaktormalenX))
        yneu = (fahrenhoch - Fix((daten(WoMalen, 9) - MalYMin) * FaktorMalenY))
        ' Same rule for the second object; its distance goes only to Abstand2Label.
        If daten(WoMalen, 8) <> 0 And daten(WoMalen, 9) <> 0 Then
            objektabstand = Math.Sqrt((daten(WoMalen, 8) - daten(WoMalen, 4)) ^ 2 + (daten(WoMalen, 9) - daten(WoMalen, 5)) ^ 2)
            MalFahrenGrafik.DrawRectangle(Objekt2Pen, xneu - 5, yneu - 5, 10, 10)
            MalFahrenGrafik.DrawLine(AbstandPen, xalt, yalt, xneu, yneu)
            Abstand2Label.Text = "Abstand2 " & objektabstand.ToString("F1") & " m"
        Else
            Abstand2Label.Text = "Abstand2 nicht def."
        End If

        FahrenPictureBox.Image = MalFahren
        ' Same ms-to-seconds display as the map replay.
        FahrSekundeLabel.Text = (daten(WoMalen, 1) / 1000).ToString("F3") & " s, Zeile " & WoMalen
    End Sub

    ''' <summary>
    ''' Reads only the header line, splits it at semicolons and lists each name with its 1-based
    ''' number. These are the numbers the user types into the column boxes.
    ''' </summary>
    Private Sub LadeDialog_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles LadeDialog.FileOk
        ' Laden der Datei CSV
        Dim Lesen As IO.StreamReader
        Lesen = My.Computer.FileSystem.OpenTextFileReader(LadeDialog.FileName)
        DateinameLabel.Text = LadeDialog.FileName
        VariablenBox.Items.Clear()
        Dim Kopfzeile As String
        Kopfzeile = Lesen.ReadLine
        ' Anzeige der Variablen
        ' erste Zeile nach Trennzeichen ; in einen array
        Dim Spaltennamen() As String
        Spaltennamen = Split(Kopfzeile, ";") ' Ist bei den Daten aus rb5 das Trennzeichen
        Dim Spalte As Integer
        For Spalte = 0 To Spaltennamen.Length - 1
            ' ToString("##") prints 1 as "1" and 12 as "12", without padding.
            VariablenBox.Items.Add((Spalte + 1).ToString("##") & " " & Spaltennamen(Spalte))
        Next
        ' The reader is closed at once; laden opens the file again for the data rows.
        Lesen.Close()
    End Sub

    ''' <summary>
    ''' Reopens the chosen file, reads every row into daten(Wo, 1..9) through the column boxes,
    ''' tracks each column's limits, and derives Takt.
    ''' </summary>
    Private Sub laden()
        ' csv-Datei laden
        Dim Lesen As IO.StreamReader
        Lesen = My.Computer.FileSystem.OpenTextFileReader(LadeDialog.FileName)
        Dim Zeile As String
        ' The first ReadLine discards the header.
        Zeile = Lesen.ReadLine
        Dim SplitString() As String
        Dim Wo As Integer = 0
        Dim Spalte As Integer
        Ausgabe.Text = "Laden"
        ' Limits start at ±1e8 and are narrowed row by row.
        For Spalte = 1 To maxspalte
            DatMax(Spalte) = -100000000.0
            DatMin(Spalte) = 100000000.0
        Next
        Try
            ' Reading stops at the end of the file or after maxzeile rows; any further rows are
            ' ignored.
            While Lesen.EndOfStream = False And Wo < maxzeile
                Zeile = Lesen.ReadLine
                SplitString = Split(Zeile, ";")
                Wo = Wo + 1
                ' Fixed slots used by all drawing code: 1 time in ms, 2 speed, 3 extra channel,
                ' 4/5 car X/Y, 6/7 object 1, 8/9 object 2.
                For Spalte = 1 To maxspalte
                    Select Case Spalte
                        ' Einlesen der Daten von der CSV-Datei

                        Case 1
                            ' The boxes hold 1-based column numbers, hence -1 for the 0-based
                            ' split array. Val gives 0 for non-numeric text and reads only a
                            ' period as the decimal point, so "1,5" becomes 1.
                            daten(Wo, Spalte) = Val(SplitString(CInt(ZeitBox.Text) - 1))
                        Case 2
                            daten(Wo, Spalte) = Val(SplitString(CInt(SpeedBox.Text) - 1))
                        Case 3
                            daten(Wo, Spalte) = Val(SplitString(CInt(ZusatzBox.Text) - 1))
                        Case 4
                            daten(Wo, Spalte) = Val(SplitString(CInt(AutoXBox.Text) - 1))
                        Case 5
                            daten(Wo, Spalte) = Val(SplitString(CInt(AutoYBox.Text) - 1))
                        Case 6
                            daten(Wo, Spalte) = Val(SplitString(CInt(ObjektXBox.Text) - 1))
                        Case 7
                            daten(Wo, Spalte) = Val(SplitString(CInt(ObjektYBox.Text) - 1))
                        Case 8
                            daten(Wo, Spalte) = Val(SplitString(CInt(Objekt2XBox.Text) - 1))
                        Case 9
                            daten(Wo, Spalte) = Val(SplitString(CInt(Objekt2YBox.Text) - 1))
                    End Select
                    ' Limits are updated for every slot of every row, including zeros that mark
                    ' missing objects.
                    If daten(Wo, Spalte) > DatMax(Spalte) Then DatMax(Spalte) = daten(Wo, Spalte)
                    If daten(Wo, Spalte) < DatMin(Spalte) Then DatMin(Spalte) = daten(Wo, Spalte)

                Next
            End While
            NDaten = Wo

            If NDaten > 0 Then
                ' Mean interval: first time 0 and last 9990 ms over 1000 rows give 9990/999 = 10
                ' ms.
                Takt = (daten(NDaten, 1) - daten(1, 1)) / (NDaten - 1)
                MesstaktLabel.Text = Takt.ToString("###") & " ms."
                AnzeigeAnzahlLabel.Text = NDaten.ToString("############") & " Werte."
            End If ' Schliessen Datei
        Finally
            ' Runs also when a short row makes the split index throw.
            Lesen.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the column numbers against the header list, then loads the file and draws the speed
    ''' chart, the extra chart, the map and the driving view.
    ''' </summary>
    Private Sub VariablenKnopf_Click(sender As Object, e As EventArgs) Handles VariablenKnopf.Click
        Datenok = True ' testing daten
        ' The header must have been read first; an empty list leaves Datenok False and nothing is
        ' loaded.
        If VariablenBox.Items.Count > 0 Then
            ' Each number must lie in 1..count. Example: 9 header names with SpeedBox 10 clears
            ' Datenok, while the other labels are still updated.
            If Val(ZeitBox.Text) <= VariablenBox.Items.Count And Val(ZeitBox.Text) > 0 Then
                ZeitLabel.Text = VariablenBox.Items.Item(Val(ZeitBox.Text) - 1)
            Else : Datenok = False
            End If
            If Val(SpeedBox.Text) <= VariablenBox.Items.Count And Val(SpeedBox.Text) > 0 Then
                SpeedLabel.Text = VariablenBox.Items.Item(Val(SpeedBox.Text) - 1)
            Else : Datenok = False
            End If
            If Val(ZusatzBox.Text) <= VariablenBox.Items.Count And Val(ZusatzBox.Text) > 0 Then
                ZusatzLabel.Text = VariablenBox.Items.Item(Val(ZusatzBox.Text) - 1)
            Else : Datenok = False
            End If
            If Val(AutoXBox.Text) <= VariablenBox.Items.Count And Val(AutoXBox.Text) > 0 Then
                AutoXLabel.Text = VariablenBox.Items.Item(Val(AutoXBox.Text) - 1)
            Else : Datenok = False
            End If
            If Val(AutoYBox.Text) <= VariablenBox.Items.Count And Val(AutoYBox.Text) > 0 Then
                AutoYLabel.Text = VariablenBox.Items.Item(Val(AutoYBox.Text) - 1)
            Else : Datenok = False
            End If
            If Val(ObjektXBox.Text) <= VariablenBox.Items.Count And Val(ObjektXBox.Text) > 0 Then
                ObjektXLabel.Text = VariablenBox.Items.Item(Val(ObjektXBox.Text) - 1)
            Else : Datenok = False
            End If
            If Val(ObjektYBox.Text) <= VariablenBox.Items.Count And Val(ObjektYBox.Text) > 0 Then
                ObjektYLabel.Text = VariablenBox.Items.Item(Val(ObjektYBox.Text) - 1)
            Else : Datenok = False
            End If
            If Val(Objekt2XBox.Text) <= VariablenBox.Items.Count And Val(Objekt2XBox.Text) > 0 Then
                Objekt2XLabel.Text = VariablenBox.Items.Item(Val(Objekt2XBox.Text) - 1)
            Else : Datenok = False
            End If
            If Val(Objekt2YBox.Text) <= VariablenBox.Items.Count And Val(Objekt2YBox.Text) > 0 Then
                Objekt2YLabel.Text = VariablenBox.Items.Item(Val(Objekt2YBox.Text) - 1)
            Else : Datenok = False
            End If

        Else : Datenok = False
        End If
        ' Daten sind ok, die Csv-Datei wird geladen.
        If Datenok = True Then
            ' Fills daten, NDaten, DatMin, DatMax and Takt, which everything below reads.
            laden() ' Hier kommt die Datei in die variablen
            ' Bild zuruecksetzen'
            MalBildGrafik.Clear(Color.White)
            MalKarteGrafik.Clear(Color.White)


            ' Jetzt werden die einzelnen Werte geplotet

            Ausgabe.Text = "Zeichnen" & daten(100, 2)
            Dim Lauf As Integer
            Dim Wo As Integer
            Dim alt As Integer
            ' Zeit und Geschwindigkeit

            ' Zeitdehnung fuer fensterbreite

            SpeedUnitX = Fix(NDaten / speedbreit) + 1
            ' Pixels per speed unit. Example: speeds 0..150 km/h on 100 px give about 0.67 px per
            ' km/h. A constant speed would divide by zero, so the factor is set to 0 and every bar
            ' gets the minimum height.
            If DatMax(2) - DatMin(2) > 0 Then
                SpeedFaktorY = speedhoch / (DatMax(2) - DatMin(2))
            Else : SpeedFaktorY = 0
            End If

            ' schalten der ersten spalte piccturebox
            For Lauf = 1 To speedbreit
                ' With 2500 rows and 3 rows per column, columns 1..833 get bars and the rest stay
                ' blank.
                If Lauf * SpeedUnitX <= NDaten Then  ' punkte nur darstellen, wenn Zeitdehnung kleiner als 1
                    ' Wo is reused as bar height in pixels. Example: speed 75 in 0..150 on 100 px
                    ' gives 50, so the bar spans pixels 50 to 100.
                    Wo = (daten(Lauf * SpeedUnitX, 2) - DatMin(2)) * SpeedFaktorY ' ohne Unitx die Spalte
                    For alt = speedhoch - Wo To speedhoch
                        MalBild.SetPixel(Lauf, alt, Color.Black)
                    Next
                End If
            Next ' der Anzeigebereich ist von boden bis yuntenintegral bis oben
            SpeedMaxLabel.Text = CInt(DatMax(2))
            SpeedMinLabel.Text = CInt(DatMin(2))
            ' The time column is in ms, and the labels show whole seconds.
            ZeitMinLabel.Text = CInt(DatMin(1) / 1000)
            ZeitMaxLabel.Text = CInt(DatMax(1) / 1000)
            ' Middle of the time span in seconds: the sum of both ends in ms divided by 1000 and
            ' then by 2. Example: 0..600000 ms shows 300.
            ZeitMittLabel.Text = CInt((DatMax(1) + DatMin(1)) / 2000)
            SpeedPictureBox.Image = MalBild

            ' plotten der Zusatzdaten 
            MalZusatzGrafik.Clear(Color.White)
            ' Same zero-range rule as the speed chart.
            If DatMax(3) - DatMin(3) > 0 Then
                zusatzfaktory = speedhoch / (DatMax(3) - DatMin(3))
            Else : zusatzfaktory = 0
            End If
            ' Same rows per column as the speed chart, so both charts share one time axis.
            For Lauf = 1 To speedbreit
                If Lauf * SpeedUnitX <= NDaten Then  ' punkte nur darstellen, wenn Zeitdehnung kleiner als 1
                    Wo = (daten(Lauf * SpeedUnitX, 3) - DatMin(3)) * zusatzfaktory ' ohne Unitx die Spalte
                    For alt = speedhoch - Wo To speedhoch
                        MalZusatz.SetPixel(Lauf, alt, Color.Black)
                    Next
                End If
            Next ' der Anzeigebereich ist von boden bis yuntenintegral bis oben
            ZusatzMaxLabel.Text = CInt(DatMax(3))
            ZusatzMinLabel.Text = CInt(DatMin(3))
            ZusatzTitelLabel.Text = ZusatzLabel.Text
            ' Recentred after the text changes, using the label's current width.
            ZusatzTitelLabel.Location = New Point(ZusatzPictureBox.Location.X + CInt(ZusatzPictureBox.Width / 2) - CInt(ZusatzTitelLabel.Width / 2), ZusatzPictureBox.Location.Y - ZusatzTitelLabel.Height - 5)
            ZusatzPictureBox.Image = MalZusatz

            ' Plotten der Karte

            ' Karte anzeigen
            Kartexminlabel.Text = CInt(DatMax(4))
            KartexMaxLabel.Text = CInt(DatMin(4))
            KarteyMinLabel.Text = CInt(DatMin(5))
            KarteYMaxLabel.Text = CInt(DatMax(5))

            ' Faktor; equal limits would divide by zero, so the factor falls back to 1.
            If DatMax(4) = DatMin(4) Then
                faktorkarteX = 1
            Else
                faktorkarteX = KartePictureBox.Width / (DatMax(4) - DatMin(4))
            End If
            If DatMax(5) = DatMin(5) Then
                faktorkarteY = 1
            Else
                faktorkarteY = KartePictureBox.Height / (DatMax(5) - DatMin(5))
            End If
            ' erster punkt
            Dim xneu As Integer
            Dim xalt As Integer
            Dim Yalt As Integer
            Dim yneu As Integer
            ' The red circle marks the first row before the route is drawn.
            xalt = (kartebreit - Fix((daten(1, 4) - DatMin(4)) * faktorkarteX))
            Yalt = (kartehoch - Fix((daten(1, 5) - DatMin(5)) * faktorkarteY))
            MalKarteGrafik.DrawEllipse(kartepenKreis, xalt - 5, Yalt - 5, 10, 10)
            ' Plotten der weiteren punkte
            For Lauf = 2 To NDaten Step 10
                xneu = (kartebreit - Fix((daten(Lauf, 4) - DatMin(4)) * faktorkarteX))
                yneu = (kartehoch - Fix((daten(Lauf, 5) - DatMin(5)) * faktorkarteY))
                MalKarteGrafik.DrawLine(kartepen, xalt, Yalt, xneu, yneu)
                xalt = xneu
                Yalt = yneu
            Next
            ' Anzeige von Objekt
            For Lauf = 2 To NDaten Step 100
                xalt = (kartebreit - Fix((daten(Lauf, 6) - DatMin(4)) * faktorkarteX))
                Yalt = (kartehoch - Fix((daten(Lauf, 7) - DatMin(5)) * faktorkarteY))
                If daten(Lauf, 6) <> 0 And daten(Lauf, 7) <> 0 Then
                    MalKarteGrafik.DrawRectangle(ObjektPen, xalt - 10, Yalt - 10, 20, 20)
                End If
            Next

            ' Anzeige von 2. Objekt
            For Lauf = 2 To NDaten Step 100
                xalt = (kartebreit - Fix((daten(Lauf, 8) - DatMin(4)) * faktorkarteX))
                Yalt = (kartehoch - Fix((daten(Lauf, 9) - DatMin(5)) * faktorkarteY))
                If daten(Lauf, 8) <> 0 And daten(Lauf, 9) <> 0 Then
                    MalKarteGrafik.DrawRectangle(Objekt2Pen, xalt - 10, Yalt - 10, 20, 20)
                End If
            Next

            ' Bild anzeigen.
            KartePictureBox.Image = MalKarte

            ' Fahrsimulation malen
            MalFahrenGrafik.Clear(Color.White)
            ' The driving view starts with the full extent of the car's track.
            MalXMax = DatMax(4)
            MalXMin = DatMin(4)
            MalYMax = DatMax(5)
            MalYMin = DatMin(5)
            ' Written crosswise because of the mirrored X axis; SkalierKnopf reads them back the
            ' same way.
            FahrMinXLabel.Text = CInt(MalXMax)
            FahrMinYLabel.Text = CInt(MalYMin)
            FahrMaxXLabel.Text = CInt(MalXMin)
            FahrMaxYLabel.Text = CInt(MalYMax)
            If MalXMax = MalXMin Then
                FaktormalenX = 1
            Else
                FaktormalenX = FahrenPictureBox.Width / (MalXMax - MalXMin)
            End If
            If MalYMax = MalYMin Then
                FaktorMalenY = 1
            Else
                FaktorMalenY = FahrenPictureBox.Height / (MalYMax - MalYMin)
            End If
            ' The row range is reset to all rows; SkalierKnopf, MalPlayKnopf and MalTimer read
            ' these boxes.
            StartSprungBox.Text = 1
            StoppSprungBox.Text = NDaten.ToString
            xalt = (fahrenbreit - Fix((daten(1, 4) - MalXMin) * FaktormalenX))
            Yalt = (fahrenhoch - Fix((daten(1, 5) - MalYMin) * FaktorMalenY))
            For Lauf = 2 To NDaten Step 10
                xneu = (fahrenbreit - Fix((daten(Lauf, 4) - MalXMin) * FaktormalenX))
                yneu = (fahrenhoch - Fix((daten(Lauf, 5) - MalYMin) * FaktorMalenY))
                MalFahrenGrafik.DrawLine(kartepen, xalt, Yalt, xneu, yneu)
                xalt = xneu
                Yalt = yneu
            Next
            ' The car marker starts at row 1.
            xalt = (fahrenbreit - Fix((daten(1, 4) - MalXMin) * FaktormalenX))
            Yalt = (fahrenhoch - Fix((daten(1, 5) - MalYMin) * FaktorMalenY))
            MalFahrenGrafik.DrawEllipse(kartepenKreis, xalt - 5, Yalt - 5, 10, 10)
            ' Position Objekt 1
            xneu = (fahrenbreit - Fix((daten(1, 6) - MalXMin) * FaktormalenX))
            yneu = (fahrenhoch - Fix((daten(1, 7) - MalYMin) * FaktorMalenY))
            If daten(1, 6) <> 0 And daten(1, 7) <> 0 Then MalFahrenGrafik.DrawRectangle(ObjektPen, xneu - 5, yneu - 5, 10, 10)
            ' Position Objekt 2
            xneu = (fahrenbreit - Fix((daten(1, 8) - MalXMin) * FaktormalenX))
            yneu = (fahrenhoch - Fix((daten(1, 9) - MalYMin) * FaktorMalenY))
            If daten(1, 8) <> 0 And daten(1, 9) <> 0 Then MalFahrenGrafik.DrawRectangle(Objekt2Pen, xneu - 5, yneu - 5, 10, 10)

            ' With MalenAktiv True, the next MalPlayKnopf press takes its Else branch and keeps
            ' this scale, starting from row 1.
            MalenAktiv = True
            WoMalen = 1
            ' Same step formula as the map replay, but using MalSpielfaktorbox and MalTimerTakt.
            schrittMalen = Fix(Val(MalSpielfaktorbox.Text) * MalTimerTakt / Takt)
            FahrenPictureBox.Image = MalFahren

        End If

    End Sub
End Class
