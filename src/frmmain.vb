' Runs a form that converts and computes two geographic positions and the direction and distance
' between them, and that keeps a list of named coordinates. The shared values pos1Nord, pos1East,
' pos2Nord, pos2East, direction and distance sit between the text boxes and the calculations. The
' read* helpers copy box contents into these values, the calc* helpers work on them, and the
' write* helpers show the results again. At startup, resetAll restores the values from regStore
' and readKoords loads the named list from GeoKoord.cfg. On exit, saveAll and writeKoords store
' both again before the process ends.
Imports Microsoft.VisualBasic.Compatibility

Public Class FrmMain
#Region "DLL-Aufruf"
    Private Declare Function ShellExecute Lib "shell32.dll" Alias "ShellExecuteA" (ByVal hwnd As Integer, _
   ByVal lpOperation As String, _
   ByVal lpFile As String, _
   ByVal lpParameters As String, _
   ByVal lpDirectory As String, _
   ByVal nShowCmd As Integer) As Integer
#End Region
#Region "Variablendeklaration"
    ''' <summary>
    ''' Created first in FrmMain_Load, because resetAll and the later handlers read from and write
    ''' to it.
    ''' </summary>
    Dim regStore As Reg
    Const version = "Version 1.4.0"
#End Region

    ''' <summary>
    ''' The order matters here: regStore must exist before resetAll reads it, and CR must be set
    ''' before the title and about texts are built. numOfKoord is reset to 0 so that readKoords
    ''' fills the coordinate list from slot 0.
    ''' </summary>
    Private Sub FrmMain_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim Path As String
        Dim Text As String
        regStore = New Reg
        CR = vbCrLf
        Text = "Geo-Koordinaten   " & version & "           J.Doe"
        Me.Text = Text

        Text = "GeoKoord   " & version & CR & "Freeware" & CR & CR
        Text = Text & "Berechnung und Projektion von Koordinaten" & CR & CR
        Text = Text & "jdoe@mail.example"
        LabelAbout.Text = Text
        CmdHomepage.Text = "WWW.jdoe.example"
        resetAll()
        numOfKoord = 0
        Path = My.Application.Info.DirectoryPath & "\GeoKoord.cfg"
        readKoords(Path)
    End Sub
    ''' <summary>
    ''' Sends this event through CmdExit_Click, so exiting from here saves the same settings and
    ''' coordinate file as the exit button.
    ''' </summary>
    Public Sub CtrlExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)
        CmdExit_Click(CmdExit, New System.EventArgs())
    End Sub

    ''' <summary>
    ''' Saves the settings and the coordinate list before End, because End stops the process at once
    ''' and later code would not run.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdExit.Click
        Dim Path As String
        saveAll()
        Path = My.Application.Info.DirectoryPath & "\GeoKoord.cfg"
        writeKoords(Path)
        End
    End Sub

    ''' <summary>
    ''' Stores each value as text through CStr, so it is written in the current culture's number
    ''' format. resetAll reads it back with CDbl under the same culture. Measure is stored as "mi",
    ''' "sm" or "Km"; resetAll matches only "sm" and "mi", so "Km" lands in its Else branch.
    ''' </summary>
    Private Sub saveAll()
        regStore.writeString("pos1Nord", CStr(pos1Nord))
        regStore.writeString("pos1Nord", CStr(pos1Nord))
        regStore.writeString("pos1East", CStr(pos1East))
        regStore.writeString("pos2Nord", CStr(pos2Nord))
        regStore.writeString("pos2East", CStr(pos2East))
        regStore.writeString("direction", CStr(direction))
        regStore.writeString("distance", CStr(distance))
        If OptMi.Checked = True Then
            regStore.writeString("Measure", "mi")
        ElseIf OptSm.Checked = True Then
            regStore.writeString("Measure", "sm")
        Else
            regStore.writeString("Measure", "Km")
        End If
    End Sub

    ''' <summary>
    ''' checkIfExist returns -1 when the trimmed name is not in koord. A known name loads the stored
    ''' position into both display formats. An unknown name takes the position from the
    ''' decimal-minute boxes and stores it under that name in slot numOfKoord. numOfKoord is raised
    ''' only after the slot is filled, the combos are then rebuilt, and the selection moves to index
    ''' numOfKoord - 1, the slot just filled.
    ''' </summary>
    Private Sub CmdPos1OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdPos1OK.Click
        Dim key As String
        Dim pointer As Integer
        key = Trim(ComboPos1.Text)
        pointer = checkIfExist(key)
        If pointer <> -1 Then
            pos1Nord = koord(pointer).nord
            pos1East = koord(pointer).east
            writePos1ToDezGrad()
            writePos1ToDezMin()
        Else
            readPos1FromDezMin()
            koord(numOfKoord).key = key
            koord(numOfKoord).nord = pos1Nord
            koord(numOfKoord).east = pos1East
            numOfKoord = numOfKoord + 1
            fillCombos()
            ComboPos1.SelectedIndex = numOfKoord - 1
        End If
    End Sub

    ''' <summary>
    ''' Works like CmdPos1OK_Click but for position 2: a known name loads its stored position, and
    ''' an unknown name stores the position from the boxes as a new koord entry. This handler does
    ''' not change the combo selection afterwards.
    ''' </summary>
    Private Sub CmdPos2OK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdPos2OK.Click
        Dim key As String
        Dim pointer As Integer
        key = Trim(ComboPos2.Text)
        pointer = checkIfExist(key)
        If pointer <> -1 Then
            pos2Nord = koord(pointer).nord
            pos2East = koord(pointer).east
            writePos2ToDezGrad()
            writePos2ToDezMin()
        Else
            readPos2FromDezMin()
            ComboPos2.Items.Add(key)
            koord(numOfKoord).key = key
            koord(numOfKoord).nord = pos2Nord
            koord(numOfKoord).east = pos2East
            numOfKoord = numOfKoord + 1
            fillCombos()
        End If
    End Sub

    ''' <summary>
    ''' CmdConvert is a control array, and GetIndex tells which button fired. Indexes 0 and 2 start
    ''' from the GC boxes and refresh both decimal formats. Indexes 1 and 3 start from the
    ''' decimal-degree boxes and refresh only the decimal-minute boxes.
    ''' </summary>
    Private Sub CmdConvert_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdConvert.Click
        Dim Index As Short = CmdConvert.GetIndex(eventSender)
        Select Case Index
            Case 0
                readPos1FromGC()
                writePos1ToDezGrad()
                writePos1ToDezMin()
            Case 1
                readPos1FromDezGrad()
                writePos1ToDezMin()
            Case 2
                readPos2FromGC()
                writePos2ToDezGrad()
                writePos2ToDezMin()
            Case 3
                readPos2FromDezGrad()
                writePos2ToDezMin()
        End Select
    End Sub

    ''' <summary>
    ''' Each case first reads the boxes it needs, because the calc functions work only on the shared
    ''' fields.
    ''' </summary>
    Private Sub CmdCalc_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdCalc.Click
        Dim Index As Short = CmdCalc.GetIndex(eventSender)
        Dim value As String
        Select Case Index
            ' Cases 0 and 1 differ only in the flag passed to calcWinkel. Both recompute the
            ' distance and show both results.
            Case 0
                readPos1FromDezMin()
                readPos2FromDezMin()
                direction = calcWinkel(True)
                distance = calcDistance()
                writeDirection()
                writeDistance()
            Case 1
                readPos1FromDezMin()
                readPos2FromDezMin()
                direction = calcWinkel(False)
                distance = calcDistance()
                writeDirection()
                writeDistance()
            ' Reads the start position, direction and distance first, so that calcPos2Nord and
            ' calcPos2East find current inputs.
            Case 2
                readPos1FromDezMin()
                readDirection()
                readDistance()
                pos2Nord = calcPos2Nord()
                pos2East = calcPos2East()
                writePos2ToDezMin()
                writePos2ToDezGrad()

            ' Stores position 1 as the home position in regStore, separate from the values that
            ' saveAll writes.
            Case 3
                readPos1FromDezMin()
                posHomeNord = pos1Nord
                posHomeEast = pos1East
                regStore.writeString("posHomeNord", CStr(posHomeNord))
                regStore.writeString("posHomeEast", CStr(posHomeEast))
            ' Recalls the home position and makes it position 1. When no home position has been
            ' stored yet, the empty registry values fall back to "0.0".
            Case 4
                value = regStore.readString("posHomeNord")
                If value = "" Then
                    value = "0.0"
                End If
                posHomeNord = CDbl(value)
                value = regStore.readString("posHomeEast")
                If value = "" Then
                    value = "0.0"
                End If
                posHomeEast = CDbl(value)
                pos1Nord = posHomeNord
                pos1East = posHomeEast
                writePos1ToDezGrad()
                writePos1ToDezMin()
        End Select
    End Sub

    ''' <summary>
    ''' Selects the whole text when the box gets focus, so typing replaces the old value. The next
    ''' five handlers do the same for their own boxes.
    ''' </summary>
    Private Sub TxtGrad1_0_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtGrad1_0.Enter
        Dim Index As Short = TxtGrad1_0.GetIndex(eventSender)
        With TxtGrad1_0.Item(Index)
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
            .Refresh()
        End With
    End Sub

    Private Sub TxtGrad1_1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtGrad1_1.Enter
        Dim Index As Short = TxtGrad1_1.GetIndex(eventSender)
        With TxtGrad1_1.Item(Index)
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
            .Refresh()
        End With
    End Sub

    Private Sub TxtGrad2_0_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtGrad2_0.Enter
        Dim Index As Short = TxtGrad2_0.GetIndex(eventSender)
        With TxtGrad2_0.Item(Index)
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
            .Refresh()
        End With
    End Sub

    Private Sub TxtGrad2_1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtGrad2_1.Enter
        Dim Index As Short = TxtGrad2_1.GetIndex(eventSender)
        With TxtGrad2_1.Item(Index)
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
            .Refresh()
        End With
    End Sub

    Private Sub TxtDistance_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDistance.Enter
        With TxtDistance
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
            .Refresh()
        End With
    End Sub

    Private Sub TxtDirection_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtDirection.Enter
        With TxtDirection
            .SelectionStart = 0
            .SelectionLength = Len(.Text)
            .Refresh()
        End With
    End Sub

    ''' <summary>
    ''' The URL needs unsigned numbers with a dot as decimal separator. The hemisphere goes into the
    ''' letter instead: N/S for the sign of the latitude and E/W for the sign of the longitude. For
    ''' example, pos1Nord = -33.9 and pos1East = 18.4 give "S33.9,E18.4". If either coordinate is
    ''' exactly 0, none of the four branches matches, and aufruf is still empty when ShellExecute
    ''' runs.
    ''' </summary>
    Private Sub CmdInternet1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdInternet1.Click
        Dim aufruf As String
        Dim nord As Double           'alle Parameter positiv darstellen
        Dim east As Double
        Dim nordText As String
        Dim eastText As String
        aufruf = ""
        nord = pos1Nord
        east = pos1East
        If nord < 0 Then nord = -nord
        If east < 0 Then east = -east
        eastText = Trim(CStr(east))                 'Ziffern aufbereiten
        ' CStr formats by the current culture, so a comma decimal separator is turned into the dot
        ' that the URL query uses.
        eastText = Replace(eastText, ",", ".")
        nordText = Trim(CStr(nord))
        nordText = Replace(nordText, ",", ".")

        If (pos1Nord > 0) And (pos1East > 0) Then
            aufruf = "http://maps.google.de/maps?f=q&hl=de&geocode=&q="
            aufruf = aufruf & "N" & nordText
            aufruf = aufruf & ",E" & eastText
            aufruf = aufruf & "&ie=UTF8&z=16&iwloc=addr"
        End If
        If (pos1Nord < 0) And (pos1East > 0) Then
            aufruf = "http://maps.google.de/maps?f=q&hl=de&geocode=&q="
            aufruf = aufruf & "S" & nordText
            aufruf = aufruf & ",E" & eastText
            aufruf = aufruf & "&ie=UTF8&z=16&iwloc=addr"
        End If

        If (pos1Nord > 0) And (pos1East < 0) Then
            aufruf = "http://maps.google.de/maps?f=q&hl=de&geocode=&q="
            aufruf = aufruf & "N" & nordText
            aufruf = aufruf & ",W" & eastText
            aufruf = aufruf & "&ie=UTF8&z=16&iwloc=addr"
        End If
        If (pos1Nord < 0) And (pos1East < 0) Then
            aufruf = "http://maps.google.de/maps?f=q&hl=de&geocode=&q="
            aufruf = aufruf & "S" & nordText
            aufruf = aufruf & ",W" & eastText
            aufruf = aufruf & "&ie=UTF8&z=16&iwloc=addr"
        End If
        ' ShellExecute with "open" passes the URL to the system's default handler, and the 1 asks
        ' for a normal window.
        ShellExecute(0, "open", aufruf, "", "", 1)
    End Sub

    ''' <summary>
    ''' Builds the same map URL as CmdInternet1_Click, from position 2.
    ''' </summary>
    Private Sub CmdInternet2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdInternet2.Click
        Dim aufruf As String
        Dim nord As Double           'alle Parameter positiv darstellen
        Dim east As Double
        Dim nordText As String
        Dim eastText As String

        aufruf = ""
        nord = pos2Nord
        east = pos2East
        If nord < 0 Then nord = -nord
        If east < 0 Then east = -east
        eastText = Trim(CStr(east))                 'Ziffern aufbereiten
        eastText = Replace(eastText, ",", ".")
        nordText = Trim(CStr(nord))
        nordText = Replace(nordText, ",", ".")

        If (pos2Nord > 0) And (pos2East > 0) Then
            aufruf = "http://maps.google.de/maps?f=q&hl=de&geocode=&q="
            aufruf = aufruf & "N" & nordText
            aufruf = aufruf & ",E" & eastText
            aufruf = aufruf & "&ie=UTF8&z=16&iwloc=addr"
        End If
        If (pos2Nord < 0) And (pos2East > 0) Then
            aufruf = "http://maps.google.de/maps?f=q&hl=de&geocode=&q="
            aufruf = aufruf & "S" & nordText
            aufruf = aufruf & ",E" & eastText
            aufruf = aufruf & "&ie=UTF8&z=16&iwloc=addr"
        End If

        If (pos2Nord > 0) And (pos2East < 0) Then
            aufruf = "http://maps.google.de/maps?f=q&hl=de&geocode=&q="
            aufruf = aufruf & "N" & nordText
            aufruf = aufruf & ",W" & eastText
            aufruf = aufruf & "&ie=UTF8&z=16&iwloc=addr"
        End If
        If (pos2Nord < 0) And (pos2East < 0) Then
            aufruf = "http://maps.google.de/maps?f=q&hl=de&geocode=&q="
            aufruf = aufruf & "S" & nordText
            aufruf = aufruf & ",W" & eastText
            aufruf = aufruf & "&ie=UTF8&z=16&iwloc=addr"
        End If
        ShellExecute(0, "open", aufruf, "", "", 1)
    End Sub


    ''' <summary>
    ''' Loads each value from regStore and falls back to a default when the stored string is empty.
    ''' The defaults use a comma, and CDbl parses by the current culture, so they read as fractional
    ''' degrees only where the comma is the decimal separator. Checking a unit option raises its
    ''' CheckedChanged handler, which already calls writeDistance. All boxes are refreshed at the
    ''' end.
    ''' </summary>
    Private Sub resetAll()
        Dim value As String
        value = regStore.readString("pos1Nord")
        If value = "" Then value = "52,526"
        pos1Nord = CDbl(value)
        value = regStore.readString("pos1East")
        If value = "" Then value = "9,74367"

        pos1East = CDbl(value)
        value = regStore.readString("pos2Nord")
        If value = "" Then value = "52,53657"
        pos2Nord = CDbl(value)

        value = regStore.readString("pos2East")
        If value = "" Then value = "9,72058"
        pos2East = CDbl(value)
        value = regStore.readString("direction")
        If value = "" Then value = "0"
        direction = CDbl(value)

        value = regStore.readString("distance")
        If value = "" Then value = "0"
        distance = CDbl(value)
        value = regStore.readString("Measure")
        Select Case value
            Case "sm"
                OptSm.Checked = True
            Case "mi"
                OptMi.Checked = True
            Case Else
                OptKm.Checked = True
        End Select

        writePos1ToDezGrad()
        writePos1ToDezMin()
        writePos2ToDezGrad()
        writePos2ToDezMin()
        writeDirection()
        writeDistance()

    End Sub

    ''' <summary>
    ''' Sizes and shows the help frame, then fills the list with the lines of GeoKoord.hlp. The
    ''' frame sizes are given in twips and converted to pixels by the compatibility library. If
    ''' opening or reading the file raises an error, control jumps to WeiterWeg; the frame stays
    ''' visible with whatever lines were loaded.
    ''' </summary>
    Private Sub CmdHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdHelp.Click
        Dim Line As String
        Dim num As Integer

        FrameHelp.Height = VB6.TwipsToPixelsY(6315)
        FrameHelp.Left = VB6.TwipsToPixelsX(180)
        FrameHelp.Top = VB6.TwipsToPixelsY(90)
        FrameHelp.Width = VB6.TwipsToPixelsX(9105)
        FrameHelp.Visible = True
        ListHelp.Items.Clear()
        On Error GoTo WeiterWeg
        num = FreeFile()
        FileOpen(num, My.Application.Info.DirectoryPath & "\GeoKoord.hlp", OpenMode.Input)
        Do Until EOF(num)
            Line = LineInput(num)
            ListHelp.Items.Add(Line)
        Loop
        FileClose(num)
WeiterWeg:
    End Sub

    Private Sub CmdHelpExit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdHelpExit.Click
        FrameHelp.Visible = False
    End Sub

    ''' <summary>
    ''' CheckedChanged fires for the option being cleared as well as the one being set. Acting only
    ''' when Checked is true updates the unit label and redraws the distance once per switch. This
    ''' handler and the next two read Checked from eventSender through late binding.
    ''' </summary>
    Private Sub OptKm_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptKm.CheckedChanged
        If eventSender.Checked Then
            _Label2_1.Text = "Km"
            writeDistance()
        End If
    End Sub

    Private Sub OptSm_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptSm.CheckedChanged
        If eventSender.Checked Then
            _Label2_1.Text = "Sm"
            writeDistance()
        End If
    End Sub

    Private Sub OptMi_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OptMi.CheckedChanged
        If eventSender.Checked Then
            _Label2_1.Text = "Mi"
            writeDistance()
        End If
    End Sub

    Private Sub readFromGCcode()

    End Sub

    ''' <summary>
    ''' Hands the button caption to ShellExecute as the target to open.
    ''' </summary>
    Private Sub CmdHomepage_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdHomepage.Click
        ShellExecute(0, "open", CmdHomepage.Text, "", "", 1)
    End Sub

    Private Sub CmdExitAbout_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdExitAbout.Click
        FrameAbout.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the about frame at a fixed position and size, with twips converted to pixels.
    ''' </summary>
    Private Sub CmdGeoKoord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdGeoKoord.Click
        FrameAbout.Height = VB6.TwipsToPixelsY(3345)
        FrameAbout.Left = VB6.TwipsToPixelsX(2025)
        FrameAbout.Top = VB6.TwipsToPixelsY(1395)
        FrameAbout.Width = VB6.TwipsToPixelsX(5730)
        FrameAbout.Visible = True
    End Sub

End Class
