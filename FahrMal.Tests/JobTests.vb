''' <summary>
''' One test for each job of Form1, driven through its buttons. The CSV is written by the tests:
''' row r has time (r - 1) * 10 ms, speed r Mod 101, extra channel r / 2, car at (1000 + 10 r,
''' 2000 - 5 r), object 1 at car + (3, 4) up to row 150 and object 2 at car + (6, -8) up to
''' row 50, 0 in the rows after.
''' </summary>
Public Class JobTests
    Implements IDisposable

    Private ReadOnly pfad As String = IO.Path.GetTempFileName()
    Private form As FahrMal.Form1

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim text As New Text.StringBuilder("Zeit;Tempo;Gas;AutoX;AutoY;Obj1X;Obj1Y;Obj2X;Obj2Y" & vbLf)
        For r = 1 To 300
            Dim x As Integer = 1000 + 10 * r
            Dim y As Integer = 2000 - 5 * r
            text.Append(String.Join(";", (r - 1) * 10, r Mod 101, (r / 2).ToString("0.0"), x, y,
                If(r <= 150, x + 3, 0), If(r <= 150, y + 4, 0), If(r <= 50, x + 6, 0), If(r <= 50, y - 8, 0)) & vbLf)
        Next
        IO.File.WriteAllText(pfad, text.ToString())
        form = New FahrMal.Form1
        form.Show()
        Dim boxen() As TextBox = {form.ZeitBox, form.SpeedBox, form.ZusatzBox, form.AutoXBox, form.AutoYBox, form.ObjektXBox, form.ObjektYBox, form.Objekt2XBox, form.Objekt2YBox}
        For i = 0 To 8
            boxen(i).Text = (i + 1).ToString
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        IO.File.Delete(pfad)
    End Sub

    ' As the dialog does when the user presses OK.
    Private Sub DateiWaehlen()
        form.LadeDialog.FileName = pfad
        GetType(FileDialog).GetMethod("OnFileOk", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.LadeDialog, {New CancelEventArgs})
    End Sub

    Private Shared Sub Takt(timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    ' True where the red car circle of radius 5 around (x, y) shows in the picture.
    Private Shared Function KreisBei(bild As PictureBox, x As Integer, y As Integer) As Boolean
        Dim pixel As Bitmap = CType(bild.Image, Bitmap)
        For px = Math.Max(0, x - 7) To x + 7
            For py = Math.Max(0, y - 7) To y + 7
                If pixel.GetPixel(px, py).ToArgb = Color.Red.ToArgb Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub DateiWaehlenListetSpalten()
        DateiWaehlen()
        Assert.Equal(pfad, form.DateinameLabel.Text)
        Assert.Equal({"1 Zeit", "2 Tempo", "3 Gas", "4 AutoX", "5 AutoY", "6 Obj1X", "7 Obj1Y", "8 Obj2X", "9 Obj2Y"}, form.VariablenBox.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub UebernehmenLaedtUndZeichnet()
        DateiWaehlen()
        form.VariablenKnopf.PerformClick()
        Assert.Equal({"1 Zeit", "2 Tempo", "3 Gas", "4 AutoX", "5 AutoY", "6 Obj1X", "7 Obj1Y", "8 Obj2X", "9 Obj2Y"},
            {form.ZeitLabel.Text, form.SpeedLabel.Text, form.ZusatzLabel.Text, form.AutoXLabel.Text, form.AutoYLabel.Text, form.ObjektXLabel.Text, form.ObjektYLabel.Text, form.Objekt2XLabel.Text, form.Objekt2YLabel.Text})
        Assert.Equal("10 ms.", form.MesstaktLabel.Text)
        Assert.Equal("300 Werte.", form.AnzeigeAnzahlLabel.Text)
        Assert.Equal({"100", "0", "0", "3", "1"}, {form.SpeedMaxLabel.Text, form.SpeedMinLabel.Text, form.ZeitMinLabel.Text, form.ZeitMaxLabel.Text, form.ZeitMittLabel.Text})
        Assert.Equal("3 Gas", form.ZusatzTitelLabel.Text)
        Assert.Equal({"4000", "1010", "500", "1995"}, {form.Kartexminlabel.Text, form.KartexMaxLabel.Text, form.KarteyMinLabel.Text, form.KarteYMaxLabel.Text})
        Assert.Equal({"1", "300"}, {form.StartSprungBox.Text, form.StoppSprungBox.Text})
        ' Column 50 shows row 50 at 1 px per km/h: black from 50 km/h below the top down.
        Dim balken As Bitmap = CType(form.SpeedPictureBox.Image, Bitmap)
        Assert.Equal(Color.Black.ToArgb, balken.GetPixel(50, 50).ToArgb)
        Assert.Equal(Color.Black.ToArgb, balken.GetPixel(50, 100).ToArgb)
        Assert.Equal(Color.White.ToArgb, balken.GetPixel(50, 49).ToArgb)
        ' A standing car: speed and position are the same in every row.
        IO.File.WriteAllText(pfad, "Zeit;Tempo;Gas;AutoX;AutoY;Obj1X;Obj1Y;Obj2X;Obj2Y" & vbLf & "0;0;1;500;700;0;0;0;0" & vbLf & "10;0;2;500;700;0;0;0;0" & vbLf)
        form.VariablenKnopf.PerformClick()
        Assert.Equal({"2 Werte.", "0", "500", "700"}, {form.AnzeigeAnzahlLabel.Text, form.SpeedMaxLabel.Text, form.Kartexminlabel.Text, form.KarteYMaxLabel.Text})
    End Sub

    <Fact>
    Public Sub UebernehmenOhneGueltigeSpaltenLaedtNichts()
        form.VariablenKnopf.PerformClick()
        Assert.Equal("Anzahl Messwerte", form.AnzeigeAnzahlLabel.Text)
        DateiWaehlen()
        form.Objekt2XBox.Text = "10"
        form.VariablenKnopf.PerformClick()
        Assert.Equal("Anzahl Messwerte", form.AnzeigeAnzahlLabel.Text)
        form.Objekt2XBox.Text = "8"
        form.ZeitBox.Text = "0"
        form.VariablenKnopf.PerformClick()
        Assert.Equal("Anzahl Messwerte", form.AnzeigeAnzahlLabel.Text)
        Assert.Equal("Messtakt", form.MesstaktLabel.Text)
    End Sub

    <Fact>
    Public Sub RouteSpieltAufDerKarte()
        ' Before a file is loaded Play does nothing.
        form.PlayKnopf.PerformClick()
        Assert.False(form.RouteTimer.Enabled)
        DateiWaehlen()
        form.VariablenKnopf.PerformClick()
        form.PlayKnopf.PerformClick()
        Takt(form.RouteTimer)
        Assert.Equal("0.200 s, Zeile 21", form.AktSekundeLabel.Text)
        ' Row 21 at (1210, 1895) on a map mirrored in x over 1010..4000 and in y over 500..1995.
        Dim breit As Integer = form.KartePictureBox.Width
        Dim hoch As Integer = form.KartePictureBox.Height
        Assert.True(KreisBei(form.KartePictureBox, breit - Fix(200 * breit / 2990), hoch - Fix(1395 * hoch / 1495)))
        Assert.False(KreisBei(form.KartePictureBox, breit, 0))
        form.BackKnopf.PerformClick()
        Takt(form.RouteTimer)
        Takt(form.RouteTimer)
        Assert.Equal("0.000 s, Zeile 1", form.AktSekundeLabel.Text)
        form.PlayFaktorBox.Text = "100"
        form.PlayKnopf.PerformClick()
        Takt(form.RouteTimer)
        Assert.Equal("2.990 s, Zeile 300", form.AktSekundeLabel.Text)
        form.PauseKnopf.PerformClick()
        Assert.False(form.RouteTimer.Enabled)
        form.PlayFaktorBox.Text = "1"
        form.sprungBox.Text = "101"
        form.AnfangKnopf.PerformClick()
        form.PlayKnopf.PerformClick()
        Takt(form.RouteTimer)
        Assert.Equal("1.200 s, Zeile 121", form.AktSekundeLabel.Text)
    End Sub

    <Fact>
    Public Sub FahransichtZeigtAbstaende()
        form.MalPlayKnopf.PerformClick()
        Assert.False(form.MalTimer.Enabled)
        DateiWaehlen()
        form.VariablenKnopf.PerformClick()
        form.MalPlayKnopf.PerformClick()
        Takt(form.MalTimer)
        Assert.Equal("Abstand 5.0 m, v = 21.0 km/h", form.AbstandLabel.Text)
        Assert.Equal("Abstand2 10.0 m", form.Abstand2Label.Text)
        Assert.Equal({"1210", "1895", "0.200 s, Zeile 21"}, {form.XwertLabel.Text, form.YWertLabel.Text, form.FahrSekundeLabel.Text})
        ' Rows 200 to 240 have no objects; the position is brought into them and stops at 240.
        form.StartSprungBox.Text = "200"
        form.StoppSprungBox.Text = "240"
        Takt(form.MalTimer)
        Assert.Equal("Abstand nicht def., v = 99.0 km/h", form.AbstandLabel.Text)
        Assert.Equal("Abstand2 nicht def.", form.Abstand2Label.Text)
        Assert.Equal("1.990 s, Zeile 200", form.FahrSekundeLabel.Text)
        Takt(form.MalTimer)
        Takt(form.MalTimer)
        Takt(form.MalTimer)
        Assert.Equal("2.390 s, Zeile 240", form.FahrSekundeLabel.Text)
        form.MalBackKnopf.PerformClick()
        Takt(form.MalTimer)
        Assert.Equal("2.190 s, Zeile 220", form.FahrSekundeLabel.Text)
        form.MalPauseKnopf.PerformClick()
        Assert.False(form.MalTimer.Enabled)
    End Sub

    <Fact>
    Public Sub SkalierenZeichnetImNeuenAusschnitt()
        ' Before a file is loaded there is nothing to scale.
        form.SkalierKnopf.PerformClick()
        DateiWaehlen()
        form.VariablenKnopf.PerformClick()
        ' The left x box holds the x maximum, as the view is mirrored in x.
        form.FahrMinXLabel.Text = "1900"
        form.FahrMaxXLabel.Text = "1500"
        form.FahrMinYLabel.Text = "1000"
        form.FahrMaxYLabel.Text = "1800"
        form.StartSprungBox.Text = "80"
        form.StoppSprungBox.Text = "120"
        form.SkalierKnopf.PerformClick()
        ' The position moves from row 1 to the start row 80, with the car at (1800, 1600).
        Dim breit As Integer = form.FahrenPictureBox.Width
        Dim hoch As Integer = form.FahrenPictureBox.Height
        Assert.True(KreisBei(form.FahrenPictureBox, breit - Fix(300 * breit / 400), hoch - Fix(600 * hoch / 800)))
        Assert.False(KreisBei(form.FahrenPictureBox, breit - Fix(790 * breit / 2990), hoch - Fix(1100 * hoch / 1495)))
    End Sub
End Class
