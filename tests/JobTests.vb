Imports GeoKoord.Data

''' <summary>One test for each job of the window, driven through its fields and buttons.</summary>
Public Class JobTests

    <Fact>
    Public Sub StartShowsFirstStartValuesAndTheNamedPositions()
        ' No named position is loaded into the fields at start. The names only fill both lists, in
        ' the order of the file.
        Gui.Start({"Turm; 52.5; 9.75", "Kirche; -33.25; 151.5"})
        Gui.Run(Sub(f)
                    Assert.StartsWith("Geo-Koordinaten   Version 1.4.0", f.Text)
                    ' The first start puts position 1 at 52° 31,56' N 9° 44,62' E and position 2
                    ' at 52° 32,194' N 9° 43,2348' E. Index 0 and 1 are the degree-and-minute rows
                    ' of positions 1 and 2, and index 2 and 3 are their decimal-degree rows: 31,56
                    ' / 60 = 0,526 gives 52,52600, and 32,194 / 60 = 0,536567 gives 52,53657.
                    Assert.Equal("52", f.TxtGrad1_0(0).Text)
                    Assert.Equal("31,5600", f.TxtGrad1_1(0).Text)
                    Assert.Equal("52,52600", f.TxtGrad1_1(2).Text)
                    Assert.Equal("9,74367", f.TxtGrad2_1(2).Text)
                    Assert.Equal("52,53657", f.TxtGrad1_1(3).Text)
                    Assert.Equal("43,2348", f.TxtGrad2_1(1).Text)
                    Assert.True(f.OptKm.Checked)
                    Assert.Equal({"Turm", "Kirche"}, f.ComboPos1.Items.Cast(Of String)())
                    Assert.Equal({"Turm", "Kirche"}, f.ComboPos2.Items.Cast(Of String)())
                End Sub)
    End Sub

    <Fact>
    Public Sub Pos1FromGeocachingText()
        Gui.Start()
        Gui.Run(Sub(f)
                    ' Geocaching text uses a dot in the minutes, while the fields show a comma.
                    ' 8,123 / 60 = 0,13538 and 34,567 / 60 = 0,57612 give the decimal row, and the
                    ' leading zero of 011 is dropped.
                    f.TxtPos1GC.Text = "N 48° 08.123 E 011° 34.567"
                    f._CmdConvert_0.PerformClick()
                    Assert.Equal({"48", "8,1230", "N", "11", "34,5670", "E"}, DezMin(f, 0))
                    Assert.Equal({"48,13538", "N", "11,57612", "E"}, DezGrad(f, 2))
                End Sub)
    End Sub

    <Fact>
    Public Sub Pos1FromDecimalDegrees()
        Gui.Start()
        Gui.Run(Sub(f)
                    ' 0,5 × 60 = 30 makes 33,5 S into 33° 30' S, and 0,25 × 60 = 15 makes 151,25 E
                    ' into 151° 15'.
                    SetDezGrad(f, 2, "33,5", "S", "151,25", "E")
                    f._CmdConvert_1.PerformClick()
                    Assert.Equal({"33", "30,0000", "S", "151", "15,0000", "E"}, DezMin(f, 0))
                End Sub)
    End Sub

    <Fact>
    Public Sub Pos2FromGeocachingText()
        Gui.Start()
        Gui.Run(Sub(f)
                    ' 52,59 / 60 = 0,8765 and 12,45 / 60 = 0,2075. South and west stay in the
                    ' hemisphere combos, not as a minus sign.
                    f.TxtPos2GC.Text = "S 33° 52.590 W 070° 12.450"
                    f._CmdConvert_2.PerformClick()
                    Assert.Equal({"33", "52,5900", "S", "70", "12,4500", "W"}, DezMin(f, 1))
                    Assert.Equal({"33,87650", "S", "70,20750", "W"}, DezGrad(f, 3))
                End Sub)
    End Sub

    <Fact>
    Public Sub Pos2FromDecimalDegrees()
        Gui.Start()
        Gui.Run(Sub(f)
                    ' 0,25 × 60 = 15 and 0,75 × 60 = 45.
                    SetDezGrad(f, 3, "10,25", "N", "20,75", "W")
                    f._CmdConvert_3.PerformClick()
                    Assert.Equal({"10", "15,0000", "N", "20", "45,0000", "W"}, DezMin(f, 1))
                End Sub)
    End Sub

    <Fact>
    Public Sub DirectionAndDistanceFrom1To2()
        Gui.Start()
        Gui.Run(Sub(f)
                    ' The first press takes the first-start pair, where position 2 lies north-west
                    ' of position 1, about 1,95 km away. The second press puts both on the equator
                    ' one degree of longitude apart and compares the direction to the fifth
                    ' decimal.
                    f._CmdCalc_0.PerformClick()
                    Assert.Equal("306,97105", f.TxtDirection.Text)
                    Assert.Equal("1,95440", f.TxtDistance.Text)
                    SetDezMin(f, 0, "0", "0", "N", "10", "0", "E")
                    SetDezMin(f, 1, "0", "0", "N", "11", "0", "E")
                    f._CmdCalc_0.PerformClick()
                    Assert.Equal("270,00001", f.TxtDirection.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub DirectionFrom2To1()
        Gui.Start()
        Gui.Run(Sub(f)
                    ' This is the same first-start pair the other way round. The distance is the
                    ' same both ways, and the direction differs from the 306,97105 of 1 to 2 by
                    ' 180,01834° rather than exactly 180°.
                    f._CmdCalc_1.PerformClick()
                    Assert.Equal("126,95271", f.TxtDirection.Text)
                    Assert.Equal("1,95440", f.TxtDistance.Text)
                    SetDezMin(f, 0, "0", "0", "N", "10", "0", "E")
                    SetDezMin(f, 1, "0", "0", "N", "11", "0", "E")
                    f._CmdCalc_1.PerformClick()
                    Assert.Equal("89,99999", f.TxtDirection.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Pos2FromPos1DirectionAndDistance()
        Gui.Start()
        Gui.Run(Sub(f)
                    SetDezMin(f, 0, "0", "0", "N", "0", "0", "E")
                    f.TxtDirection.Text = "90"
                    ' 5002,88 km along the equator is close to an eighth of the Earth's
                    ' circumference, so position 2 lands just short of 45° E. 44,99904° is 44°
                    ' 59,9423', and the latitude drifts to 0,0002' S, which shows as 0,00000 in
                    ' the decimal row.
                    f.TxtDistance.Text = "5002,88"
                    f._CmdCalc_2.PerformClick()
                    Assert.Equal({"0", "0,0002", "S", "44", "59,9423", "E"}, DezMin(f, 1))
                    Assert.Equal({"0,00000", "S", "44,99904", "E"}, DezGrad(f, 3))
                End Sub)
    End Sub

    <Fact>
    Public Sub Pos1IsStoredAsHome()
        Gui.Start()
        Gui.Run(Sub(f)
                    SetDezMin(f, 0, "48", "30", "N", "2", "15", "W")
                    ' _CmdCalc_3 stores position 1 as decimal degrees with a comma, west as a
                    ' minus sign: 48° 30' N gives 48,5 and 2° 15' W gives -2,25. The store is read
                    ' after Run has returned.
                    f._CmdCalc_3.PerformClick()
                End Sub)
        Assert.Equal("48,5", New Reg().readString("posHomeNord"))
        Assert.Equal("-2,25", New Reg().readString("posHomeEast"))
    End Sub

    <Fact>
    Public Sub HomeIsLoadedIntoPos1()
        Gui.Start()
        Dim regStore As New Reg()
        ' Values written before the button is pressed are what _CmdCalc_4 loads. -12,75 becomes
        ' 12° 45' S and 100,5 becomes 100° 30' E.
        regStore.writeString("posHomeNord", "-12,75")
        regStore.writeString("posHomeEast", "100,5")
        Gui.Run(Sub(f)
                    f._CmdCalc_4.PerformClick()
                    Assert.Equal({"12", "45,0000", "S", "100", "30,0000", "E"}, DezMin(f, 0))
                    Assert.Equal({"12,75000", "S", "100,50000", "E"}, DezGrad(f, 2))
                End Sub)
    End Sub

    <Fact>
    Public Sub NamedPosition1IsStoredThenLoaded()
        Gui.Start()
        Gui.Run(Sub(f)
                    SetDezMin(f, 0, "50", "6", "N", "8", "40,5", "E")
                    f.ComboPos1.Text = "Turm"
                    ' With a new name CmdPos1OK stores the fields under it and adds the name to
                    ' both lists. Pressed again with a known name, it loads the stored position
                    ' over the changed fields, and 40,5 / 60 = 0,675 gives 8,67500.
                    f.CmdPos1OK.PerformClick()
                    Assert.Equal({"Turm"}, f.ComboPos1.Items.Cast(Of String)())
                    Assert.Equal({"Turm"}, f.ComboPos2.Items.Cast(Of String)())
                    SetDezMin(f, 0, "1", "1", "S", "1", "1", "W")
                    f.ComboPos1.Text = "Turm"
                    f.CmdPos1OK.PerformClick()
                    Assert.Equal({"50", "6,0000", "N", "8", "40,5000", "E"}, DezMin(f, 0))
                    Assert.Equal({"50,10000", "N", "8,67500", "E"}, DezGrad(f, 2))
                End Sub)
    End Sub

    <Fact>
    Public Sub NamedPosition2IsStoredThenLoaded()
        Gui.Start()
        Gui.Run(Sub(f)
                    SetDezMin(f, 1, "35", "42", "N", "139", "46", "E")
                    f.ComboPos2.Text = "Tokio"
                    ' Position 2 stores into the same name list as position 1, so the name shows
                    ' in both lists.
                    f.CmdPos2OK.PerformClick()
                    Assert.Equal({"Tokio"}, f.ComboPos1.Items.Cast(Of String)())
                    Assert.Equal({"Tokio"}, f.ComboPos2.Items.Cast(Of String)())
                    SetDezMin(f, 1, "1", "1", "S", "1", "1", "W")
                    f.ComboPos2.Text = "Tokio"
                    f.CmdPos2OK.PerformClick()
                    Assert.Equal({"35", "42,0000", "N", "139", "46,0000", "E"}, DezMin(f, 1))
                End Sub)
    End Sub

    <Fact>
    Public Sub DistanceUnitRelabelsAndConverts()
        Gui.Start()
        Gui.Run(Sub(f)
                    ' The unit label changes at once. The direction 0 is set so that _CmdCalc_2
                    ' has a valid direction to run with.
                    f.OptSm.Checked = True
                    Assert.Equal("Sm", f._Label2_1.Text)
                    f.TxtDistance.Text = "10"
                    f.TxtDirection.Text = "0"
                    f._CmdCalc_2.PerformClick()
                    ' distance holds kilometres whatever unit is checked: 10 Sm gives 18,52 here,
                    ' and 10 Mi gives 16,09344 below.
                    Assert.Equal(18.52, distance, 9)
                    f.OptKm.Checked = True
                    Assert.Equal("Km", f._Label2_1.Text)
                    ' Changing the unit converts the shown distance from the old unit to the new
                    ' one: 18,52 / 1,609344 = 11,50779 Mi, and going back to Sm gives 10,00000
                    ' again.
                    Assert.Equal("18,52000", f.TxtDistance.Text)
                    f.OptMi.Checked = True
                    Assert.Equal("Mi", f._Label2_1.Text)
                    Assert.Equal("11,50779", f.TxtDistance.Text)
                    f.OptSm.Checked = True
                    Assert.Equal("10,00000", f.TxtDistance.Text)
                    f.OptMi.Checked = True
                    f.TxtDistance.Text = "10"
                    f._CmdCalc_2.PerformClick()
                    Assert.Equal(16.09344, distance, 9)
                End Sub)
    End Sub

    <Theory>
    <InlineData("52,5", "N", "9,75", "E", "N52.5,E9.75")>
    <InlineData("33,25", "S", "151,5", "E", "S33.25,E151.5")>
    <InlineData("40,75", "N", "74", "W", "N40.75,W74")>
    <InlineData("34,5", "S", "58,25", "W", "S34.5,W58.25")>
    Public Sub GoogleMapsForPos1(ByVal nord As String, ByVal ns As String, ByVal east As String, ByVal ew As String, ByVal query As String)
        Gui.Start()
        Dim printed As String = Gui.Printed(Sub(f)
                                                ' _CmdConvert_1 reads the decimal row into position
                                                ' 1 before the map button uses it. The query uses
                                                ' hemisphere letters and dot decimals without
                                                ' trailing zeros, so 74 W becomes W74.
                                                SetDezGrad(f, 2, nord, ns, east, ew)
                                                f._CmdConvert_1.PerformClick()
                                                f.CmdInternet1.PerformClick()
                                            End Sub)
        ' The printed line is the ShellExecute call as written to standard output, ending in a
        ' line feed.
        Assert.Equal("ShellExecute open http://maps.google.de/maps?f=q&hl=de&geocode=&q=" & query & "&ie=UTF8&z=16&iwloc=addr """" """" 1" & vbLf, printed)
    End Sub

    <Fact>
    Public Sub GoogleMapsForPos2()
        Gui.Start()
        Dim printed As String = Gui.Printed(Sub(f)
                                                SetDezGrad(f, 3, "34,5", "S", "58,25", "W")
                                                f._CmdConvert_3.PerformClick()
                                                f.CmdInternet2.PerformClick()
                                            End Sub)
        Assert.Equal("ShellExecute open http://maps.google.de/maps?f=q&hl=de&geocode=&q=S34.5,W58.25&ie=UTF8&z=16&iwloc=addr """" """" 1" & vbLf, printed)
    End Sub

    <Fact>
    Public Sub HelpShowsTheHelpFileAndHides()
        Gui.Start()
        ' The help file sits next to the name file. The Contains check makes sure the file has the
        ' expected lines, so that the list compare cannot pass on two empty lists.
        Dim lines As String() = File.ReadAllLines(Path.Combine(Path.GetDirectoryName(Gui.CfgPath), "GeoKoord.hlp"))
        Gui.Run(Sub(f)
                    f.CmdHelp.PerformClick()
                    Assert.True(f.FrameHelp.Visible)
                    Assert.Equal(lines, f.ListHelp.Items.Cast(Of String)())
                    Assert.Contains("   HOME -> Pos1      lädt die Heimatposition in Position 1", lines)
                    f.CmdHelpExit.PerformClick()
                    Assert.False(f.FrameHelp.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsOpensTheHomepageAndHides()
        Gui.Start()
        Dim printed As String = Gui.Printed(Sub(f)
                                                f.CmdGeoKoord.PerformClick()
                                                Assert.True(f.FrameAbout.Visible)
                                                ' The homepage goes out through the same
                                                ' ShellExecute output as the map buttons, while the
                                                ' About frame is still shown.
                                                f.CmdHomepage.PerformClick()
                                                f.CmdExitAbout.PerformClick()
                                                Assert.False(f.FrameAbout.Visible)
                                            End Sub)
        Assert.Equal("ShellExecute open WWW.jdoe.example """" """" 1" & vbLf, printed)
    End Sub

    ''' <summary>
    ''' CmdExit ends the process with End, so this drives what it calls before End: saveAll and
    ''' writeKoords; the next start must show it all again.
    ''' </summary>
    <Fact>
    Public Sub ExitSavesWhatTheNextStartShows()
        Gui.Start()
        Gui.Run(Sub(f)
                    SetDezMin(f, 0, "47", "15", "N", "11", "24", "E")
                    f.ComboPos1.Text = "Kirche"
                    ' Both names go into koord in memory. writeKoords writes them to the name
                    ' file, and saveAll keeps the fields and the unit that the next start shows.
                    f.CmdPos1OK.PerformClick()
                    SetDezMin(f, 1, "47", "16", "N", "11", "23", "E")
                    f.ComboPos2.Text = "Hütte"
                    f.CmdPos2OK.PerformClick()
                    f._CmdCalc_0.PerformClick()
                    f.OptMi.Checked = True
                    Gui.CallPrivate(f, "saveAll")
                    FileHandling.writeKoords(Gui.CfgPath)
                End Sub)
        ' Restart clears koord, so the names seen after it can only come from the file.
        Gui.Restart()
        Gui.Run(Sub(f)
                    Assert.Equal({"47", "15,0000", "N", "11", "24,0000", "E"}, DezMin(f, 0))
                    Assert.Equal({"47", "16,0000", "N", "11", "23,0000", "E"}, DezMin(f, 1))
                    Assert.True(f.OptMi.Checked)
                    Assert.Equal("Mi", f._Label2_1.Text)
                    ' 1,39151 is the kilometre distance from _CmdCalc_0 divided by 1,609344, shown
                    ' in the stored unit Mi.
                    Assert.Equal("1,39151", f.TxtDistance.Text)
                    Assert.Equal({"Kirche", "Hütte"}, f.ComboPos1.Items.Cast(Of String)())
                    f.ComboPos1.Text = "Hütte"
                    ' Loading Hütte into position 1 shows that a name stored from position 2 is
                    ' written to the shared list and read back.
                    f.CmdPos1OK.PerformClick()
                    Assert.Equal({"47", "16,0000", "N", "11", "23,0000", "E"}, DezMin(f, 0))
                End Sub)
        ' A name file that cannot be written is reported, not passed over.
        Dim unsaved As Form = Gui.Shown(Sub(f) FileHandling.writeKoords(Path.Combine(Gui.CfgPath, "GeoKoord.cfg")))
        ' The path puts GeoKoord.cfg under the name file as if it were a folder, so the file
        ' cannot be created. Shown closes the dialog and returns it, and ?. turns a missing dialog
        ' into Nothing, so the assert fails rather than throws.
        Assert.Equal("GeoKoord", unsaved?.Text)
    End Sub

    <Fact>
    Public Sub EnteringANumberFieldSelectsItsText()
        Gui.Start()
        Gui.Run(Sub(f)
                    ' The digit fields belong to the TextBoxArrays, whose Enter event is passed
                    ' on, while distance and direction are single boxes. SelectionLength is
                    ' cleared first so that only the Enter handler can select the whole text.
                    For Each field As TextBox In {f.TxtGrad1_0(1), f.TxtGrad1_1(1), f.TxtGrad2_0(1), f.TxtGrad2_1(3), f.TxtDistance, f.TxtDirection}
                        field.SelectionLength = 0
                        field.Select()
                        Assert.Equal(0, field.SelectionStart)
                        Assert.Equal(field.Text.Length, field.SelectionLength)
                    Next
                End Sub)
    End Sub

    ''' <summary>Degrees, minutes and hemispheres of a position in degrees and minutes.</summary>
    Friend Shared Function DezMin(ByVal f As FrmMain, ByVal index As Short) As String()
        ' Index 0 or 1 picks position 1 or 2. The hemisphere comes from Combo1 and Combo2, so
        ' degrees and minutes are shown without a sign.
        Return {f.TxtGrad1_0(index).Text, f.TxtGrad1_1(index).Text, f.Combo1(index).Text,
                f.TxtGrad2_0(index).Text, f.TxtGrad2_1(index).Text, f.Combo2(index).Text}
    End Function

    Friend Shared Sub SetDezMin(ByVal f As FrmMain, ByVal index As Short, ParamArray fields As String())
        ' Takes six fields in the order DezMin returns them; fewer than six throw at the first
        ' missing index.
        f.TxtGrad1_0(index).Text = fields(0)
        f.TxtGrad1_1(index).Text = fields(1)
        f.Combo1(index).Text = fields(2)
        f.TxtGrad2_0(index).Text = fields(3)
        f.TxtGrad2_1(index).Text = fields(4)
        f.Combo2(index).Text = fields(5)
    End Sub

    ''' <summary>Decimal degrees and hemispheres of a position in decimal degrees.</summary>
    Friend Shared Function DezGrad(ByVal f As FrmMain, ByVal index As Short) As String()
        ' Index 2 or 3 is the decimal row of position 1 or 2, which uses TxtGrad1_1 and TxtGrad2_1
        ' for whole decimal degrees.
        Return {f.TxtGrad1_1(index).Text, f.Combo1(index).Text, f.TxtGrad2_1(index).Text, f.Combo2(index).Text}
    End Function

    Friend Shared Sub SetDezGrad(ByVal f As FrmMain, ByVal index As Short, ParamArray fields As String())
        ' Takes four fields in the order DezGrad returns them. The tests press _CmdConvert_1 or
        ' _CmdConvert_3 afterwards so that the row is read.
        f.TxtGrad1_1(index).Text = fields(0)
        f.Combo1(index).Text = fields(1)
        f.TxtGrad2_1(index).Text = fields(2)
        f.Combo2(index).Text = fields(3)
    End Sub

End Class
