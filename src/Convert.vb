' Moves two positions, a direction and a distance between the controls of FrmMain and the
' module-level values pos1Nord, pos1East, pos2Nord, pos2East, direction and distance. A position
' can be entered in three ways: whole degrees plus decimal minutes, decimal degrees, or one
' free-text line of letter-tagged degree and minute tokens. A signed value carries the hemisphere,
' with south and west negative. The read routines fill the shared values from the form and the
' write routines render them back, so reading one format and then writing another converts between
' them. Control arrays use index 0 and 1 for the degree-minute fields of positions 1 and 2, and
' index 2 and 3 for their decimal-degree fields.
Imports Microsoft.VisualBasic.Compatibility.VB6

Module Convert
    ''' <summary>
    ''' Builds pos1Nord and pos1East from the index 0 fields as whole degrees plus minutes divided
    ''' by 60. The value is negated only when the combo reads exactly "S" or "W", so any other combo
    ''' text counts as north or east. Example: 52, 30.5 and N give 52 + 30.5/60 = 52.508333.
    ''' </summary>
    Public Sub readPos1FromDezMin()
        ' A field whose text cannot convert makes its assignment be skipped, so that part keeps
        ' its prior value, which is 0 for the first pair because the locals start at 0.
        On Error Resume Next
        Dim tmpL1, tmpD1 As Double
        tmpL1 = Trim(FrmMain.TxtGrad1_0(0).Text)
        tmpD1 = Trim(FrmMain.TxtGrad1_1(0).Text)
        pos1Nord = tmpL1 + tmpD1 / 60
        If FrmMain.Combo1(0).Text = "S" Then pos1Nord = -pos1Nord
        ' The reset makes a failed conversion of a longitude field yield 0 instead of reusing the
        ' latitude part just read.
        tmpL1 = 0
        tmpD1 = 0
        tmpL1 = Trim(FrmMain.TxtGrad2_0(0).Text)
        tmpD1 = Trim(FrmMain.TxtGrad2_1(0).Text)
        pos1East = tmpL1 + tmpD1 / 60
        If FrmMain.Combo2(0).Text = "W" Then pos1East = -pos1East
    End Sub

    ''' <summary>
    ''' Reverses readPos1FromDezMin. It splits the magnitude into whole degrees (Fix truncates
    ''' toward zero) and the remainder times 60 as minutes, then sets the hemisphere from the sign.
    ''' Example: -52.508333 takes the south branch and gives 52, 30.5000 and S.
    ''' </summary>
    Public Sub writePos1ToDezMin()
        On Error Resume Next
        ' Zero counts as N here and as E below, because both tests use >= 0.
        If pos1Nord >= 0 Then
            Dim tmpL1, tmpD1 As Double
            tmpL1 = Fix(pos1Nord)
            tmpD1 = (pos1Nord - tmpL1) * 60
            ' Degrees show with no decimals and minutes with four, so a round trip through the
            ' form keeps no more than a ten-thousandth of a minute.
            FrmMain.TxtGrad1_0(0).Text = Support.Format(tmpL1, "##0")
            FrmMain.TxtGrad1_1(0).Text = Support.Format(tmpD1, "#0.0000")
            FrmMain.Combo1(0).Text = "N"
        Else
            Dim tmpL1, tmpD1 As Double
            ' Fix is applied to the negated value so degrees and minutes both come out
            ' non-negative; the sign lives only in the combo.
            tmpL1 = Fix(-pos1Nord)
            tmpD1 = (-pos1Nord - tmpL1) * 60
            FrmMain.TxtGrad1_0(0).Text = Support.Format(tmpL1, "##0")
            FrmMain.TxtGrad1_1(0).Text = Support.Format(tmpD1, "#0.0000")
            FrmMain.Combo1(0).Text = "S"
        End If
        ' The longitude is split the same way, with E or W chosen by its sign.
        If pos1East >= 0 Then
            Dim tmpL2, tmpD2 As Double
            tmpL2 = Fix(pos1East)
            tmpD2 = (pos1East - tmpL2) * 60
            FrmMain.TxtGrad2_0(0).Text = Support.Format(tmpL2, "##0")
            FrmMain.TxtGrad2_1(0).Text = Support.Format(tmpD2, "#0.0000")
            FrmMain.Combo2(0).Text = "E"
        Else
            Dim tmpL2, tmpD2 As Double
            tmpL2 = Fix(-pos1East)
            tmpD2 = (-pos1East - tmpL2) * 60
            FrmMain.TxtGrad2_0(0).Text = Support.Format(tmpL2, "##0")
            FrmMain.TxtGrad2_1(0).Text = Support.Format(tmpD2, "#0.0000")
            FrmMain.Combo2(0).Text = "W"
        End If
    End Sub

    ''' <summary>
    ''' Works like readPos1FromDezMin but reads the index 1 controls into pos2Nord and pos2East.
    ''' </summary>
    Public Sub readPos2FromDezMin()
        On Error Resume Next
        Dim tmpL1, tmpD1 As Double
        tmpL1 = Trim(FrmMain.TxtGrad1_0(1).Text)
        tmpD1 = Trim(FrmMain.TxtGrad1_1(1).Text)
        pos2Nord = tmpL1 + tmpD1 / 60
        If FrmMain.Combo1(1).Text = "S" Then pos2Nord = -pos2Nord
        ' Same reset as for position 1, so a failed longitude conversion gives 0 rather than the
        ' latitude values.
        tmpL1 = 0
        tmpD1 = 0
        tmpL1 = Trim(FrmMain.TxtGrad2_0(1).Text)
        tmpD1 = Trim(FrmMain.TxtGrad2_1(1).Text)
        pos2East = tmpL1 + tmpD1 / 60
        If FrmMain.Combo2(1).Text = "W" Then pos2East = -pos2East
    End Sub

    ''' <summary>
    ''' Writes pos2 into the index 1 controls, splitting it the same way as writePos1ToDezMin.
    ''' </summary>
    Public Sub writePos2ToDezMin()
        On Error Resume Next
        If pos2Nord >= 0 Then
            Dim tmpL1, tmpD1 As Double
            tmpL1 = Fix(pos2Nord)
            tmpD1 = (pos2Nord - tmpL1) * 60
            FrmMain.TxtGrad1_0(1).Text = Support.Format(tmpL1, "##0")
            FrmMain.TxtGrad1_1(1).Text = Support.Format(tmpD1, "#0.0000")
            FrmMain.Combo1(1).Text = "N"
        Else
            Dim tmpL1, tmpD1 As Double
            tmpL1 = Fix(-pos2Nord)
            tmpD1 = (-pos2Nord - tmpL1) * 60
            FrmMain.TxtGrad1_0(1).Text = Support.Format(tmpL1, "##0")
            FrmMain.TxtGrad1_1(1).Text = Support.Format(tmpD1, "#0.0000")
            FrmMain.Combo1(1).Text = "S"
        End If
        If pos2East >= 0 Then
            Dim tmpL2, tmpD2 As Double
            tmpL2 = Fix(pos2East)
            tmpD2 = (pos2East - tmpL2) * 60
            FrmMain.TxtGrad2_0(1).Text = Support.Format(tmpL2, "##0")
            FrmMain.TxtGrad2_1(1).Text = Support.Format(tmpD2, "#0.0000")
            FrmMain.Combo2(1).Text = "E"
        Else
            Dim tmpL2, tmpD2 As Double
            tmpL2 = Fix(-pos2East)
            tmpD2 = (-pos2East - tmpL2) * 60
            FrmMain.TxtGrad2_0(1).Text = Support.Format(tmpL2, "##0")
            FrmMain.TxtGrad2_1(1).Text = Support.Format(tmpD2, "#0.0000")
            FrmMain.Combo2(1).Text = "W"
        End If
    End Sub

    ''' <summary>
    ''' Reads decimal degrees for position 1 from the index 2 minute fields. The trimmed text
    ''' converts to a number when assigned, and the unary minus on the string converts it before
    ''' negating. Example: 52.50833 with S gives -52.50833.
    ''' </summary>
    Public Sub readPos1FromDezGrad()
        On Error Resume Next
        Dim tmp1 As String

        tmp1 = Trim(FrmMain.TxtGrad1_1(2).Text)
        ' If the text cannot convert, both this assignment and the negation are skipped, and
        ' pos1Nord keeps whatever it held before.
        pos1Nord = tmp1
        If FrmMain.Combo1(2).Text = "S" Then pos1Nord = -(tmp1)
        tmp1 = Trim(FrmMain.TxtGrad2_1(2).Text)
        pos1East = tmp1
        If FrmMain.Combo2(2).Text = "W" Then pos1East = -(tmp1)
    End Sub

    ''' <summary>
    ''' Writes the magnitude with five decimals and shows the sign as N/S or E/W; zero shows as N
    ''' and E.
    ''' </summary>
    Public Sub writePos1ToDezGrad()
        On Error Resume Next
        If pos1Nord >= 0 Then
            FrmMain.TxtGrad1_1(2).Text = Support.Format(pos1Nord, "#0.00000")
            FrmMain.Combo1(2).Text = "N"
        Else
            FrmMain.TxtGrad1_1(2).Text = Support.Format(-(pos1Nord), "#0.00000")
            FrmMain.Combo1(2).Text = "S"
        End If
        If pos1East >= 0 Then
            FrmMain.TxtGrad2_1(2).Text = Support.Format(pos1East, "#0.00000")
            FrmMain.Combo2(2).Text = "E"
        Else
            FrmMain.TxtGrad2_1(2).Text = Support.Format(-(pos1East), "#0.00000")
            FrmMain.Combo2(2).Text = "W"
        End If
    End Sub

    ''' <summary>
    ''' Reads decimal degrees for position 2 from the index 3 fields, with the same conversion and
    ''' sign rules as readPos1FromDezGrad.
    ''' </summary>
    Public Sub readPos2FromDezGrad()
        On Error Resume Next
        Dim tmp1 As String
        tmp1 = Trim(FrmMain.TxtGrad1_1(3).Text)
        pos2Nord = tmp1
        If FrmMain.Combo1(3).Text = "S" Then pos2Nord = -(tmp1)
        tmp1 = Trim(FrmMain.TxtGrad2_1(3).Text)
        pos2East = tmp1
        If FrmMain.Combo2(3).Text = "W" Then pos2East = -(tmp1)
    End Sub

    ''' <summary>
    ''' Writes pos2 into the index 3 fields with five decimals and the hemisphere taken from each
    ''' sign.
    ''' </summary>
    Public Sub writePos2ToDezGrad()
        On Error Resume Next
        If pos2Nord >= 0 Then
            FrmMain.TxtGrad1_1(3).Text = Support.Format(pos2Nord, "#0.00000")
            FrmMain.Combo1(3).Text = "N"
        Else
            FrmMain.TxtGrad1_1(3).Text = Support.Format(-(pos2Nord), "#0.00000")
            FrmMain.Combo1(3).Text = "S"
        End If
        If pos2East >= 0 Then
            FrmMain.TxtGrad2_1(3).Text = Support.Format(pos2East, "#0.00000")
            FrmMain.Combo2(3).Text = "E"
        Else
            FrmMain.TxtGrad2_1(3).Text = Support.Format(-(pos2East), "#0.00000")
            FrmMain.Combo2(3).Text = "W"
        End If
    End Sub

    '###### GC Format double only now
    Public Sub readPos1FromGC()
        ' Parses the free-text line in TxtPos1GC into pos1Nord and pos1East. It splits the text
        ' into six space-separated tokens. It then finds the first N, E, S and W in the raw text
        ' to pick the hemisphere pair and the order of latitude and longitude. Degree and minute
        ' tokens are taken by fixed index and combined as degrees plus minutes/60, with the sign
        ' of the hemisphere. Errors in any step are skipped rather than raised.
        On Error Resume Next
        Dim tmp As String
        Dim tmpL1, tmpD1 As Double
        Dim tmpL2, tmpD2 As Double
        Dim i As Integer

        Dim tmp1(6) As String

        ' The trailing space lets the last token end at a space like the others, so the InStr
        ' search in the loop can find its end.
        tmp = Trim(FrmMain.TxtPos1GC.Text) & " "
        ' Commas become separators and runs of spaces are shortened, longest pattern first, so
        ' tokens are split by single spaces. Example: five spaces become two after the four-space
        ' replacement, then one. Val below reads only "." as a decimal point.
        tmp = Replace(tmp, ",", " ")
        tmp = Replace(tmp, "    ", " ")
        tmp = Replace(tmp, "   ", " ")
        tmp = Replace(tmp, "  ", " ")

        Dim tmpNFak, tmpEFak, tmpSFak, tmpWFak As Integer
        Dim start, tmpNew As Integer


        start = 1
        ' Cuts the first six tokens into tmp1(0) to tmp1(5); each pass takes the text from start
        ' up to the next space. Example: "N 52 30.500 E 013 20.100 " gives N, 52, 30.500, E, 013
        ' and 20.100.
        For i = 0 To 5
            tmpNew = InStr(start, tmp, " ")
            tmp1(i) = Trim(Mid(tmp, start, (tmpNew - start)))
            start = tmpNew + 1
        Next i

        ' Letter positions come from the trimmed original text, before commas and spaces are
        ' changed. InStr returns 0 when a letter is absent.
        tmp = Trim(FrmMain.TxtPos1GC.Text)
        tmpNFak = InStr(1, tmp, "N")
        tmpEFak = InStr(1, tmp, "E")
        tmpSFak = InStr(1, tmp, "S")
        tmpWFak = InStr(1, tmp, "W")
        Dim Art As Integer

        ' Chooses the hemisphere pair from the letters present. N is tested before S and E before
        ' W, so text holding both N and S counts as north. With no pair, Art stays 0, no Case
        ' below matches, and pos1Nord and pos1East keep their values.
        If tmpNFak <> 0 And tmpEFak <> 0 Then
            Art = 1
        ElseIf tmpNFak <> 0 And tmpWFak <> 0 Then
            Art = 2
        ElseIf tmpSFak <> 0 And tmpEFak <> 0 Then
            Art = 3
        ElseIf tmpSFak <> 0 And tmpWFak <> 0 Then
            Art = 4
        Else
            Art = 0       'Error!
        End If

        'Standard format
        Select Case Art
            Case 1
                If Art <> 0 Then
                    ' Latitude comes first in the text. If its letter is at position 1, each
                    ' letter prefixes its numbers and the values are tokens 1-2 and 4-5. Otherwise
                    ' the indexing takes the letters to follow their numbers and uses tokens 0-1
                    ' and 3-4.
                    If tmpNFak < tmpEFak Then
                        If tmpNFak = 1 Then              ' N ## ## ##    E ### ## ##
                            ' tmpL1 and tmpD1 hold latitude degrees and minutes, and tmpL2 and
                            ' tmpD2 hold longitude; Val gives 0 for a token that does not start
                            ' with a number.
                            tmpL1 = Val(tmp1(1))
                            tmpD1 = Val(tmp1(2))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(4))
                            tmpD2 = Val(tmp1(5))
                        Else
                            tmpL1 = Val(tmp1(0))
                            tmpD1 = Val(tmp1(1))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(3))
                            tmpD2 = Val(tmp1(4))
                        End If
                    Else
                        ' Longitude comes first in the text, so latitude is taken from the later
                        ' token pair and tmpL1 and tmpD1 still hold latitude.
                        If tmpEFak = 1 Then             'E ### ## ##    N ## ## ##
                            tmpL1 = Val(tmp1(4))
                            tmpD1 = Val(tmp1(5))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(1))
                            tmpD2 = Val(tmp1(2))
                        Else
                            tmpL1 = Val(tmp1(3))
                            tmpD1 = Val(tmp1(4))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(0))
                            tmpD2 = Val(tmp1(1))
                        End If
                    End If
                End If

            ' Same token layout as Case 1, with W as the longitude letter.
            Case 2
                If Art <> 0 Then
                    If tmpNFak < tmpWFak Then
                        If tmpNFak = 1 Then              ' N ## ## ##    W ### ## ##
                            tmpL1 = Val(tmp1(1))
                            tmpD1 = Val(tmp1(2))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(4))
                            tmpD2 = Val(tmp1(5))
                        Else
                            tmpL1 = Val(tmp1(0))
                            tmpD1 = Val(tmp1(1))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(3))
                            tmpD2 = Val(tmp1(4))
                        End If
                    Else
                        If tmpWFak = 1 Then              'W ### ## ##    N ## ## ##
                            tmpL1 = Val(tmp1(4))
                            tmpD1 = Val(tmp1(5))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(1))
                            tmpD2 = Val(tmp1(2))
                        Else
                            tmpL1 = Val(tmp1(3))
                            tmpD1 = Val(tmp1(4))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(0))
                            tmpD2 = Val(tmp1(1))
                        End If
                    End If
                End If

            ' Same token layout as Case 1, with S as the latitude letter.
            Case 3
                If Art <> 0 Then
                    If tmpSFak < tmpEFak Then
                        If tmpSFak = 1 Then              ' S ## ## ##    E ### ## ##
                            tmpL1 = Val(tmp1(1))
                            tmpD1 = Val(tmp1(2))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(4))
                            tmpD2 = Val(tmp1(5))
                        Else
                            tmpL1 = Val(tmp1(0))
                            tmpD1 = Val(tmp1(1))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(3))
                            tmpD2 = Val(tmp1(4))
                        End If
                    Else
                        If tmpEFak = 1 Then              'E ### ## ##    S ## ## ##
                            tmpL1 = Val(tmp1(4))
                            tmpD1 = Val(tmp1(5))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(1))
                            tmpD2 = Val(tmp1(2))
                        Else
                            tmpL1 = Val(tmp1(3))
                            tmpD1 = Val(tmp1(4))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(0))
                            tmpD2 = Val(tmp1(1))
                        End If
                    End If
                End If

            ' Same token layout as Case 1, with S and W as the letters.
            Case 4
                If Art <> 0 Then
                    If tmpSFak < tmpWFak Then
                        If tmpSFak = 1 Then              ' S ## ## ##    W ### ## ##
                            tmpL1 = Val(tmp1(1))
                            tmpD1 = Val(tmp1(2))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(4))
                            tmpD2 = Val(tmp1(5))
                        Else
                            tmpL1 = Val(tmp1(0))
                            tmpD1 = Val(tmp1(1))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(3))
                            tmpD2 = Val(tmp1(4))
                        End If
                    Else
                        If tmpWFak = 1 Then              'W ### ## ##    S ## ## ##
                            tmpL1 = Val(tmp1(4))
                            tmpD1 = Val(tmp1(5))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(1))
                            tmpD2 = Val(tmp1(2))
                        Else
                            tmpL1 = Val(tmp1(3))
                            tmpD1 = Val(tmp1(4))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(0))
                            tmpD2 = Val(tmp1(1))
                        End If
                    End If
                End If
        End Select
        ' Applies the signs: Art 2 negates longitude, Art 3 negates latitude and Art 4 negates
        ' both. Example: "S 33 52.000 W 151 12.000" gives Art 4, pos1Nord = -(33 + 52/60) =
        ' -33.866667 and pos1East = -(151 + 12/60) = -151.2.
        Select Case Art
            Case 1
                pos1Nord = tmpL1 + tmpD1 / 60
                pos1East = tmpL2 + tmpD2 / 60
            Case 2
                pos1Nord = tmpL1 + tmpD1 / 60
                pos1East = -(tmpL2 + tmpD2 / 60)
            Case 3
                pos1Nord = -(tmpL1 + tmpD1 / 60)
                pos1East = tmpL2 + tmpD2 / 60
            Case 4
                pos1Nord = -(tmpL1 + tmpD1 / 60)
                pos1East = -(tmpL2 + tmpD2 / 60)
        End Select
    End Sub

    ''' <summary>
    ''' Parses TxtPos2GC into pos2Nord and pos2East with the same tokenizing, letter detection and
    ''' token indexing as readPos1FromGC.
    ''' </summary>
    Public Sub readPos2FromGC()
        On Error Resume Next
        Dim tmp As String
        Dim tmpL1, tmpD1 As Double
        Dim tmpL2, tmpD2 As Double
        Dim i As Integer

        Dim tmp1(6) As String

        ' The trailing space, the comma replacement and the space collapsing prepare the text so
        ' the loop below can split on single spaces.
        tmp = Trim(FrmMain.TxtPos2GC.Text) & " "
        tmp = Replace(tmp, ",", " ")
        tmp = Replace(tmp, "    ", " ")
        tmp = Replace(tmp, "   ", " ")
        tmp = Replace(tmp, "  ", " ")

        Dim tmpNFak, tmpEFak, tmpSFak, tmpWFak As Integer
        Dim start, tmpNew As Integer


        start = 1
        For i = 0 To 5
            tmpNew = InStr(start, tmp, " ")
            tmp1(i) = Trim(Mid(tmp, start, (tmpNew - start)))
            start = tmpNew + 1
        Next i

        ' Letters are searched in the trimmed original text, so a missing letter gives position 0.
        tmp = Trim(FrmMain.TxtPos2GC.Text)
        tmpNFak = InStr(1, tmp, "N")
        tmpEFak = InStr(1, tmp, "E")
        tmpSFak = InStr(1, tmp, "S")
        tmpWFak = InStr(1, tmp, "W")
        Dim Art As Integer

        ' N and E are tested first; with no letter pair, Art is 0 and pos2Nord and pos2East are
        ' left unchanged.
        If tmpNFak <> 0 And tmpEFak <> 0 Then
            Art = 1
        ElseIf tmpNFak <> 0 And tmpWFak <> 0 Then
            Art = 2
        ElseIf tmpSFak <> 0 And tmpEFak <> 0 Then
            Art = 3
        ElseIf tmpSFak <> 0 And tmpWFak <> 0 Then
            Art = 4
        Else
            Art = 0       'Error!
        End If

        'Standard format
        Select Case Art
            Case 1
                If Art <> 0 Then
                    If tmpNFak < tmpEFak Then
                        If tmpNFak = 1 Then              ' N ## ## ##    E ### ## ##
                            tmpL1 = Val(tmp1(1))
                            tmpD1 = Val(tmp1(2))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(4))
                            tmpD2 = Val(tmp1(5))
                        Else
                            tmpL1 = Val(tmp1(0))
                            tmpD1 = Val(tmp1(1))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(3))
                            tmpD2 = Val(tmp1(4))
                        End If
                    Else
                        If tmpEFak = 1 Then             'E ### ## ##    N ## ## ##
                            tmpL1 = Val(tmp1(4))
                            tmpD1 = Val(tmp1(5))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(1))
                            tmpD2 = Val(tmp1(2))
                        Else
                            tmpL1 = Val(tmp1(3))
                            tmpD1 = Val(tmp1(4))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(0))
                            tmpD2 = Val(tmp1(1))
                        End If
                    End If
                End If

            Case 2
                If Art <> 0 Then
                    If tmpNFak < tmpWFak Then
                        If tmpNFak = 1 Then              ' N ## ## ##    W ### ## ##
                            tmpL1 = Val(tmp1(1))
                            tmpD1 = Val(tmp1(2))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(4))
                            tmpD2 = Val(tmp1(5))
                        Else
                            tmpL1 = Val(tmp1(0))
                            tmpD1 = Val(tmp1(1))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(3))
                            tmpD2 = Val(tmp1(4))
                        End If
                    Else
                        If tmpWFak = 1 Then              'W ### ## ##    N ## ## ##
                            tmpL1 = Val(tmp1(4))
                            tmpD1 = Val(tmp1(5))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(1))
                            tmpD2 = Val(tmp1(2))
                        Else
                            tmpL1 = Val(tmp1(3))
                            tmpD1 = Val(tmp1(4))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(0))
                            tmpD2 = Val(tmp1(1))
                        End If
                    End If
                End If

            Case 3
                If Art <> 0 Then
                    If tmpSFak < tmpEFak Then
                        If tmpSFak = 1 Then              ' S ## ## ##    E ### ## ##
                            tmpL1 = Val(tmp1(1))
                            tmpD1 = Val(tmp1(2))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(4))
                            tmpD2 = Val(tmp1(5))
                        Else
                            tmpL1 = Val(tmp1(0))
                            tmpD1 = Val(tmp1(1))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(3))
                            tmpD2 = Val(tmp1(4))
                        End If
                    Else
                        If tmpEFak = 1 Then              'E ### ## ##    S ## ## ##
                            tmpL1 = Val(tmp1(4))
                            tmpD1 = Val(tmp1(5))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(1))
                            tmpD2 = Val(tmp1(2))
                        Else
                            tmpL1 = Val(tmp1(3))
                            tmpD1 = Val(tmp1(4))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(0))
                            tmpD2 = Val(tmp1(1))
                        End If
                    End If
                End If

            Case 4
                If Art <> 0 Then
                    If tmpSFak < tmpWFak Then
                        If tmpSFak = 1 Then              ' S ## ## ##    W ### ## ##
                            tmpL1 = Val(tmp1(1))
                            tmpD1 = Val(tmp1(2))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(4))
                            tmpD2 = Val(tmp1(5))
                        Else
                            tmpL1 = Val(tmp1(0))
                            tmpD1 = Val(tmp1(1))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(3))
                            tmpD2 = Val(tmp1(4))
                        End If
                    Else
                        If tmpWFak = 1 Then              'W ### ## ##    S ## ## ##
                            tmpL1 = Val(tmp1(4))
                            tmpD1 = Val(tmp1(5))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(1))
                            tmpD2 = Val(tmp1(2))
                        Else
                            tmpL1 = Val(tmp1(3))
                            tmpD1 = Val(tmp1(4))
                            'Kommazahl bleibt!!!
                            tmpL2 = Val(tmp1(0))
                            tmpD2 = Val(tmp1(1))
                        End If
                    End If
                End If
        End Select
        ' Same sign rules as for position 1: south and west give negative values.
        Select Case Art
            Case 1
                pos2Nord = tmpL1 + tmpD1 / 60
                pos2East = tmpL2 + tmpD2 / 60
            Case 2
                pos2Nord = tmpL1 + tmpD1 / 60
                pos2East = -(tmpL2 + tmpD2 / 60)
            Case 3
                pos2Nord = -(tmpL1 + tmpD1 / 60)
                pos2East = tmpL2 + tmpD2 / 60
            Case 4
                pos2Nord = -(tmpL1 + tmpD1 / 60)
                pos2East = -(tmpL2 + tmpD2 / 60)
        End Select
    End Sub

    ''' <summary>
    ''' Shows direction with five decimals. There is no error handler, so any error from this line
    ''' reaches the caller.
    ''' </summary>
    Public Sub writeDirection()
        FrmMain.TxtDirection.Text = Support.Format(direction, "##0.00000")
    End Sub

    ''' <summary>
    ''' distance is held in the OptKm unit and shown unscaled when that option is checked. The other
    ''' choices divide by the same factors that readDistance multiplies by, so a write followed by a
    ''' read keeps the value to five decimals.
    ''' </summary>
    Public Sub writeDistance()
        On Error Resume Next
        If FrmMain.OptKm.Checked = True Then
            FrmMain.TxtDistance.Text = Support.Format(distance, "###0.00000")
        End If
        ' The chain tests OptKm first, then OptSm, so if both are checked the value is shown
        ' unscaled.
        If FrmMain.OptKm.Checked = True Then
            FrmMain.TxtDistance.Text = Support.Format(distance, "###0.00000")
        ElseIf FrmMain.OptSm.Checked = True Then
            ' Example: 18.52 km shows as 10.00000.
            FrmMain.TxtDistance.Text = Support.Format((distance / 1.852), "###0.00000")
        Else
            ' Any state other than OptKm or OptSm uses this divisor. Example: 16.09344 km shows as
            ' 10.00000.
            FrmMain.TxtDistance.Text = Support.Format((distance / 1.609344), "###0.00000")
        End If
    End Sub

    ''' <summary>
    ''' Assigns the trimmed text to direction with no error handler. Unlike the other read routines,
    ''' any conversion error from this assignment is raised to the caller rather than skipped.
    ''' </summary>
    Public Sub readDirection()
        direction = Trim(FrmMain.TxtDirection.Text)
    End Sub

    ''' <summary>
    ''' Converts the entered figure back to the OptKm unit by multiplying with the factor
    ''' writeDistance divides by. Example: with OptSm checked, 10 becomes 18.52. Text that cannot
    ''' convert makes the assignment be skipped, so distance stays unchanged.
    ''' </summary>
    Public Sub readDistance()
        On Error Resume Next
        If FrmMain.OptKm.Checked = True Then
            distance = Trim(FrmMain.TxtDistance.Text)
        ElseIf FrmMain.OptSm.Checked = True Then
            distance = Trim(FrmMain.TxtDistance.Text) * 1.852
        Else
            distance = Trim(FrmMain.TxtDistance.Text) * 1.609344
        End If
    End Sub

End Module
