''' <summary>
''' Runs Module1.main on a model that each test writes, and reads the clipboard while the message
''' box waits.
''' </summary>
Public Class OrderListTests

    ''' <summary>Runs main on the model lines; returns the clipboard text and whether a box showed.</summary>
    Private Shared Function RunMain(ParamArray modelLines As String()) As (Clipboard As String, BoxShown As Boolean)
        ' Each run writes a fresh temp file and points VISI_MODEL at it, so every ReadEntities
        ' call during main reads exactly these lines.
        Dim modelPath As String = IO.Path.GetTempFileName()
        IO.File.WriteAllLines(modelPath, modelLines)
        Environment.SetEnvironmentVariable("VISI_MODEL", modelPath)

        Dim clipboardText As String = Nothing
        Dim boxShown As Boolean = False
        ' The tick handler runs on this thread's message loop, which keeps pumping while main
        ' waits on its box; every 200 ms it checks for an open form.
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick,
                Sub()
                    ' No open form yet means nothing is showing, so this tick does nothing and the
                    ' timer tries again.
                    If Application.OpenForms.Count = 0 Then Return
                    ' Stopping first keeps a later tick from reading the clipboard or closing a
                    ' form a second time.
                    timer.Stop()
                    boxShown = True
                    clipboardText = Clipboard.GetText()
                    Application.OpenForms(0).Close()
                End Sub
            timer.Start()
            Module1.main()
        End Using
        IO.File.Delete(modelPath)
        Return (clipboardText, boxShown)
    End Function

    <Fact>
    Public Sub CopiesTheMidavanPartsWithQuantitiesAndNotes()
        ' Solids 1 and 2 share code MV-1 under different field names, giving quantity 2 and note
        ' Ground; solids 3 and 4 sit in assembly 9, which yields MV-2 once; the Brandt solid and
        ' the empty code drop out; MV-3 keeps its note Left.
        Dim result = RunMain(
            "# a test model",
            "solid" & vbTab & "1" & vbTab & "0" & vbTab & "Code=MV-1" & vbTab & "Supplier=Midavan" & vbTab & "Note=Ground",
            "solid" & vbTab & "2" & vbTab & "0" & vbTab & "Codice=MV-1" & vbTab & "Fornitore=Midavan" & vbTab & "Nota=Ground",
            "",
            "solid" & vbTab & "3" & vbTab & "9",
            "solid" & vbTab & "4" & vbTab & "9",
            "assembly" & vbTab & "9" & vbTab & "Codigo=MV-2" & vbTab & "Proveedor=Midavan",
            "solid" & vbTab & "5" & vbTab & "0" & vbTab & "Code=B-7" & vbTab & "Lieferant=Brandt",
            "solid" & vbTab & "6" & vbTab & "0" & vbTab & "Code=" & vbTab & "Supplier=Midavan",
            "solid" & vbTab & "7" & vbTab & "0" & vbTab & "Code=MV-3" & vbTab & "Fournisseur=Midavan" & vbTab & "Bemerkung=Left")

        Assert.True(result.BoxShown)
        Assert.Equal("MV-1" & vbTab & "2" & vbTab & "Ground" & vbCrLf &
                     "MV-2" & vbTab & "1" & vbCrLf &
                     "MV-3" & vbTab & "1" & vbTab & "Left" & vbCrLf, result.Clipboard)
    End Sub

    <Fact>
    Public Sub LeavesTheClipboardAloneWhenNoPartIsToOrder()
        ' A known text lets the assertion show that main left the clipboard untouched when no part
        ' matched.
        Clipboard.SetText("held before")
        Dim result = RunMain("solid" & vbTab & "1" & vbTab & "0" & vbTab & "Code=B-7" & vbTab & "Supplier=Brandt")

        Assert.True(result.BoxShown)
        Assert.Equal("held before", result.Clipboard)
    End Sub

    <Fact>
    Public Sub ListsASingleMidavanPart()
        Dim result = RunMain("solid" & vbTab & "1" & vbTab & "0" & vbTab & "Code=MV-1" & vbTab & "Supplier=Midavan")

        ' With no note field, the line holds only the code and the quantity.
        Assert.Equal("MV-1" & vbTab & "1" & vbCrLf, result.Clipboard)
    End Sub

    <Fact>
    Public Sub LeavesOutANoteThatReadsZeroInTheModel()
        Dim result = RunMain(
            "solid" & vbTab & "1" & vbTab & "0" & vbTab & "Code=M-5" & vbTab & "Supplier=Midavan" & vbTab & "Note=0",
            "solid" & vbTab & "2" & vbTab & "0" & vbTab & "Code=M-5" & vbTab & "Supplier=Midavan" & vbTab & "Note=0")

        ' The two solids still count as quantity 2, but a note of 0 adds no third column.
        Assert.Equal("M-5" & vbTab & "2" & vbCrLf, result.Clipboard)
    End Sub

End Class
