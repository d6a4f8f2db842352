Module Orthodrome
    ''' <summary>
    ''' Returns a bearing in degrees and also stores gamma (radians), alpha and beta (degrees) in
    ''' Data. When dir is True the result is 360 - alpha, otherwise beta.
    ''' </summary>
    Public Function calcWinkel(ByRef dir As Boolean) As Double
        ' On Error Resume Next
        Dim breite1 As Double = Data.pos1Nord * PI / 180 'geographcal Latitude of Point A
        Dim laenge1 As Double = Data.pos1East * PI / 180 'geographcal longitude of Point A
        Dim breite2 As Double = Data.pos2Nord * PI / 180 'geographcal Latitude of Point B
        Dim laenge2 As Double = Data.pos2East * PI / 180 'geographcal longitude of Point B
        Dim sinusW, cosinusW, tangensW As Double

        ' Spherical law of cosines: this value is the cosine of the central angle gamma between A
        ' and B.
        sinusW = (Math.Sin(breite1) * Math.Sin(breite2)) + ((Math.Cos(breite1) * Math.Cos(breite2)) * Math.Cos(laenge2 - laenge1))
        Data.gamma = Arccos(sinusW)

        'calculate winkel alpha and beta
        cosinusW = (Math.Sin(breite2)) - ((Math.Sin(breite1) * Math.Cos(Data.gamma)))
        sinusW = Math.Cos(breite1) * Math.Sin(Data.gamma)

        'sinues gleich =0 then division through zero! this operation not allowed
        If (sinusW = 0) Then
            Data.alpha = 0
        Else
            tangensW = cosinusW / sinusW
            Data.alpha = Arccos(tangensW)
        End If


        ' Arccos returns 0..pi, so alpha and beta end up in 0..180 degrees before the dir choice.
        Data.alpha = Data.alpha * 180 / PI

        cosinusW = (Math.Sin(breite1)) - ((Math.Sin(breite2) * Math.Cos(Data.gamma)))
        sinusW = Math.Cos(breite2) * Math.Sin(Data.gamma)

        'sinues gleich =0 then division through zero! this operation not allowed
        If (sinusW = 0) Then
            Data.beta = 0
        Else
            tangensW = cosinusW / sinusW
            Data.beta = Arccos(tangensW)
        End If


        Data.beta = Data.beta * 180 / PI
        If dir Then
            calcWinkel = 360 - Data.alpha
        Else
            calcWinkel = Data.beta
        End If
    End Function
    Public Function calcDistance() As Double
        ' On Error Resume Next
        Dim breite1 As Double = Data.pos1Nord * PI / 180 'geographcal Latitude of Point A
        Dim laenge1 As Double = Data.pos1East * PI / 180 'geographcal longitude of Point A
        Dim breite2 As Double = Data.pos2Nord * PI / 180 'geographcal Latitude of Point B
        Dim laenge2 As Double = Data.pos2East * PI / 180 'geographcal longitude of Point B
        Dim gamma As Double
        Dim sinusW As Double

        sinusW = (Math.Sin(breite1) * Math.Sin(breite2)) + ((Math.Cos(breite1) * Math.Cos(breite2)) * Math.Cos(laenge2 - laenge1))
        gamma = Arccos(sinusW)

        Data.gamma = gamma
        ' 6370 is the earth radius, so the distance is in kilometres. Example: gamma = pi/2 gives
        ' about 10006.
        calcDistance = gamma * 6370
    End Function
    Public Function calcPos2Nord() As Double
        ' On Error Resume Next
        Dim gamma, alpha, pos2Nord, breite1 As Double
        Dim cosinusW As Double
        ' delta - latitude is the colatitude, the angle measured from the north pole.
        Dim delta As Double = 90 * PI / 180


        gamma = Data.distance / 6370
        alpha = Data.direction * PI / 180
        breite1 = Data.pos1Nord * PI / 180

        cosinusW = ((Math.Cos(delta - breite1) * Math.Cos(gamma)) + Math.Sin(delta - breite1) * Math.Sin(gamma) * Math.Cos(alpha))
        ' Example: start at the equator, direction 0, distance 5003 gives gamma = pi/4 and a
        ' latitude of 45.
        pos2Nord = delta - Arccos(cosinusW)
        calcPos2Nord = pos2Nord * 180 / PI

    End Function
    Public Function calcPos2East() As Double
        ' On Error Resume Next
        Dim gamma, alpha, pos2Nord, pos2East, breite1, laenge1, East As Double
        Dim cosinusW As Double
        Dim delta As Double = 90 * PI / 180

        gamma = Data.distance / 6370
        alpha = Data.direction * PI / 180
        breite1 = Data.pos1Nord * PI / 180
        laenge1 = Data.pos1East * PI / 180

        cosinusW = ((Math.Cos(delta - breite1) * Math.Cos(gamma)) + Math.Sin(delta - breite1) * Math.Sin(gamma) * Math.Cos(alpha))
        pos2Nord = delta - Arccos(cosinusW)

        ' A point at a pole makes this product zero, and the longitude offset is then set to 1
        ' radian.
        If (Math.Sin(delta - breite1) * Math.Sin(delta - pos2Nord) = 0) Then
            East = 1
        Else
            Dim tangentw2 = (Math.Cos(gamma) - Math.Cos(delta - breite1) * Math.Cos(delta - pos2Nord)) / (Math.Sin(delta - breite1) * Math.Sin(delta - pos2Nord))
            East = Arccos(tangentw2)

        End If

        ' Directions under 180 degrees move east and those from 180 to 360 move west. The result
        ' is not wrapped into -180..180.
        If (alpha < PI) Then
            East = East
        ElseIf (alpha < 2 * PI) Then
            East = -East
        End If

        pos2East = laenge1 + East
        calcPos2East = pos2East * 180 / PI
    End Function
    Private Function Arccos(ByRef x As Double) As Double
        ' On Error Resume Next
        If x = 1 Then
            Arccos = 0
        Else
            Arccos = Math.Atan(-x / Math.Sqrt(Math.Max(-x * x + 1, 0))) + 2 * Math.Atan(1)
        End If
    End Function

End Module
