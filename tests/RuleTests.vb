Imports GeoKoord.Data

''' <summary>The rules that the jobs rest on: the readers of each coordinate form and the name file.</summary>
Public Class RuleTests

    ''' <summary>
    ''' Hemisphere letters may stand before or after each part, and the latitude may come second. S
    ''' and W make the value negative: 33° 52,59' S gives -(33 + 52,59 / 60) = -33,8765. Both
    ''' readers get the same text, and the values are compared to five decimals once Run has
    ''' returned.
    ''' </summary>
    <Theory>
    <InlineData("N 52° 32.194 E 009° 43.235", 52.536567, 9.720583)>
    <InlineData("52° 32.194 N 009° 43.235 E", 52.536567, 9.720583)>
    <InlineData("E 009° 43.235 N 52° 32.194", 52.536567, 9.720583)>
    <InlineData("009° 43.235 E 52° 32.194 N", 52.536567, 9.720583)>
    <InlineData("N 40° 45.000 W 073° 59.000", 40.75, -73.983333)>
    <InlineData("W 073° 59.000 N 40° 45.000", 40.75, -73.983333)>
    <InlineData("S 33° 52.590 E 151° 12.450", -33.8765, 151.2075)>
    <InlineData("151° 12.450 E 33° 52.590 S", -33.8765, 151.2075)>
    <InlineData("34° 36.000 S 058° 22.500 W", -34.6, -58.375)>
    <InlineData("W 058° 22.500 S 34° 36.000", -34.6, -58.375)>
    Public Sub GeocachingTextGivesSignsByHemisphereInAnyOrder(ByVal text As String, ByVal nord As Double, ByVal east As Double)
        Gui.Start()
        Gui.Run(Sub(f)
                    f.TxtPos1GC.Text = text
                    GeoKoord.Convert.readPos1FromGC()
                    f.TxtPos2GC.Text = text
                    GeoKoord.Convert.readPos2FromGC()
                End Sub)
        Assert.Equal(nord, pos1Nord, 5)
        Assert.Equal(east, pos1East, 5)
        Assert.Equal(nord, pos2Nord, 5)
        Assert.Equal(east, pos2East, 5)
    End Sub

    <Fact>
    Public Sub DegreesAndMinutesTakeTheirSignFromSAndW()
        Gui.Start()
        Gui.Run(Sub(f)
                    JobTests.SetDezMin(f, 0, "33", "30", "S", "70", "15", "W")
                    JobTests.SetDezMin(f, 1, "33", "30", "N", "70", "15", "E")
                    ' The minutes add to the degrees before the sign is applied, so 33° 30' S
                    ' gives -(33 + 0,5) = -33,5, not -33 + 0,5 = -32,5.
                    GeoKoord.Convert.readPos1FromDezMin()
                    GeoKoord.Convert.readPos2FromDezMin()
                End Sub)
        Assert.Equal({-33.5, -70.25, 33.5, 70.25}, {pos1Nord, pos1East, pos2Nord, pos2East})
    End Sub

    <Fact>
    Public Sub AnEmptyOrUnreadableFieldLeavesThePositionAsItWas()
        Gui.Start()
        Gui.Run(Sub(f)
                    f.TxtPos1GC.Text = "52 32.194 009 43.235"
                    ' Text without hemisphere letters leaves position 1 at its first-start value.
                    ' The empty decimal row of position 2 likewise keeps 52° 32,1942' N 9°
                    ' 43,2348' E, the minutes of 52,53657 and 9,72058.
                    f._CmdConvert_0.PerformClick()
                    Assert.Equal({"52", "31,5600", "N", "9", "44,6202", "E"}, JobTests.DezMin(f, 0))
                    JobTests.SetDezGrad(f, 3, "", "N", "", "E")
                    f._CmdConvert_3.PerformClick()
                    Assert.Equal({"52", "32,1942", "N", "9", "43,2348", "E"}, JobTests.DezMin(f, 1))
                End Sub)
    End Sub

    <Fact>
    Public Sub DueNorthOrSouthKeepsTheLongitudeAndGivesADirection()
        Gui.Start()
        Gui.Run(Sub(f)
                    For Each direction As String In {"180", "0"}
                        ' With direction 180 or 0 the east-west part is zero, so position 2 keeps
                        ' the longitude of position 1, 9,74367, whichever way it goes.
                        f.TxtDirection.Text = direction
                        f.TxtDistance.Text = "100"
                        f._CmdCalc_2.PerformClick()
                        Assert.Equal(9.74367, pos2East, 5)
                    Next
                    ' Degree signs are not needed, only the letters. One degree due south on the
                    ' same meridian gives 180,00002 from 1 to 2.
                    f.TxtPos1GC.Text = "N 52 31.560 E 9 44.620"
                    f._CmdConvert_0.PerformClick()
                    f.TxtPos2GC.Text = "N 51 31.560 E 9 44.620"
                    f._CmdConvert_2.PerformClick()
                    f._CmdCalc_0.PerformClick()
                    Assert.Equal("180,00002", f.TxtDirection.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub HomeIsZeroWhereNoneIsStored()
        Gui.Start()
        Gui.Run(Sub(f)
                    ' After Start no home is stored, so _CmdCalc_4 loads 0 and shows the
                    ' hemispheres N and E.
                    f._CmdCalc_4.PerformClick()
                    Assert.Equal({"0", "0,0000", "N", "0", "0,0000", "E"}, JobTests.DezMin(f, 0))
                End Sub)
    End Sub

    <Fact>
    Public Sub NameFileKeepsTheFirstOfANameAndDropsABrokenLine()
        ' The second Turm is dropped in favour of the first, and the line without semicolons is
        ' skipped. Spaces around the semicolons are optional, and -6.25 shows as 6,25 W.
        Gui.Start({"Turm; 1.5; 2.5", "kaputt", "Turm; 3; 4", "Kirche;5;-6.25"})
        Gui.Run(Sub(f)
                    Assert.Equal({"Turm", "Kirche"}, f.ComboPos1.Items.Cast(Of String)())
                    f.ComboPos2.Text = "Turm"
                    f.CmdPos2OK.PerformClick()
                    Assert.Equal({"1,50000", "N", "2,50000", "E"}, JobTests.DezGrad(f, 3))
                    f.ComboPos2.Text = "Kirche"
                    f.CmdPos2OK.PerformClick()
                    Assert.Equal({"5,00000", "N", "6,25000", "W"}, JobTests.DezGrad(f, 3))
                End Sub)
    End Sub

End Class
