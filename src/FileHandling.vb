''' <summary>
''' Loads, saves and lists named positions kept in the shared koord array, with numOfKoord as its
''' fill count. readKoords reads a file line by line and hands each line to storeKoords, which
''' parses "key;nord;east" and appends only keys that checkIfExist does not find. fillCombos then
''' refreshes both position combo boxes. writeKoords saves the entries back in the same semicolon
''' format.
''' </summary>
Module FileHandling
    '-----------------------------------------------------------------------------------------
    Public Sub readKoords(ByRef name As String)
        ' Any error, such as a missing file, jumps to err, which does nothing, so the read ends
        ' without refilling the combos.
        On Error GoTo err

        ' open koord file
        Dim nummer As Short
        nummer = FreeFile()

        FileOpen(nummer, name, OpenMode.Input)
        Dim tmpStr As String
        Do Until EOF(nummer) = True
            tmpStr = LineInput(nummer)
            storeKoords(tmpStr)
        Loop

        FileClose(nummer)

        'fill combos
        fillCombos()

        Exit Sub

err:

    End Sub

    Public Sub writeKoords(ByRef name As String)
        On Error GoTo err

        'create file object
        Dim objWriteFile As Object
        Dim i As Short

        objWriteFile = CreateObject("Scripting.FileSystemObject")

        objWriteFile = objWriteFile.CreateTextFile(name, True)

        For i = 0 To numOfKoord - 1

            Dim outLine As String

            ' Str puts a leading space before non-negative numbers; storeKoords trims each field,
            ' so the written lines read back unchanged.
            outLine = koord(i).key + ";" + Str(koord(i).nord) + ";" + Str(koord(i).east)

            objWriteFile.writeLine(outLine)

        Next i

        ' make sure to close the file when finished
        objWriteFile.Close()

        Exit Sub

err:
        MsgBox("Die Positionen wurden nicht gespeichert:" & CR & name & CR & Err.Description, MsgBoxStyle.Exclamation)
    End Sub

    Public Function checkIfExist(ByRef key As String) As Integer
        ' check, if key exit. if so, return index or -1
        Dim i As Integer
        Dim retVal As Integer
        retVal = -1
        For i = 0 To numOfKoord
            If koord(i).key = key Then
                retVal = i
                Exit For
            End If
        Next i

        checkIfExist = retVal

    End Function

    'a line is received, it´s semicolon separated data has to be filled into koords
    Private Sub storeKoords(ByRef line As String)
        On Error GoTo err

        Dim pointer1 As Integer
        Dim pointer2 As Integer

        Dim tmpKoord As GeoKoords

        pointer1 = 1
        ' Example: for "Home;48.1;11.5" the first semicolon is at 5, giving key "Home"; the next
        ' is at 10, giving nord 48.1 from positions 6 to 9; east is 11.5, read from position 11 to
        ' the end.
        pointer2 = InStr(pointer1, line, ";")
        tmpKoord.key = Trim(Mid(line, pointer1, pointer2 - pointer1))
        pointer1 = pointer2 + 1
        pointer2 = InStr(pointer1, line, ";")
        tmpKoord.nord = Val(Trim(Mid(line, pointer1, pointer2 - pointer1)))
        pointer1 = pointer2
        tmpKoord.east = Val(Trim(Mid(line, pointer1 + 1)))

        'store only new koord
        If checkIfExist(tmpKoord.key) = -1 Then
            ' Appends at the first unused index; the count is advanced only after all fields are
            ' set.
            With koord(numOfKoord)
                .key = tmpKoord.key
                .nord = tmpKoord.nord
                .east = tmpKoord.east
            End With
            numOfKoord = numOfKoord + 1

        End If

        Exit Sub

err:

    End Sub
    '-----------------------------------------------------------------------------------------
    Public Sub fillCombos()
        ' Clearing first keeps entries from doubling, so each combo index equals its koord index.
        FrmMain.ComboPos1.Items.Clear()
        FrmMain.ComboPos2.Items.Clear()

        Dim i As Integer
        For i = 0 To numOfKoord - 1
            FrmMain.ComboPos1.Items.Insert(i, koord(i).key)
            FrmMain.ComboPos2.Items.Insert(i, koord(i).key)
        Next i

    End Sub
    '-----------------------------------------------------------------------------------------
End Module
