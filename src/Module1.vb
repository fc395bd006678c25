' Builds a list of standard parts from the open CAD session and copies it to the clipboard as
' tab-separated text. Main reads every solid, replaces each body ID with its assembly ID when it
' has one, and removes repeated IDs. It then reads each entity's attribute fields and keeps only
' parts with the one supplier value tested and a non-empty code. Rows with the same code and note
' are merged into quantities before the text is built, and a message from the resources reports
' either the copy or an empty result.
Option Explicit On
Imports System.Threading

Module Module1

    'Declaration for VISI application and Database
    Private VisiApp As New VISICAD.VISIApplication
    Private VisiDB As New VISICAD.VISIDatabase
    Private VisiSF As New VISICAD.VISISolidFactory
    Private Pick As New VISICAD.VISIPick
    Private VisiGeo As New VISICAD.VISIGeo
    Private List_Profiles As New VISICAD.VISIList
    Private VisiAM As New VISICAD.VISIAssemblyManager

    Sub main()

        ' The UI culture is set from the regional culture's name, so the resource messages shown
        ' at the end follow the regional setting.
        Thread.CurrentThread.CurrentUICulture = _
            New Globalization.CultureInfo(Globalization.CultureInfo.CurrentCulture.Name)

        Dim List_Bodys, List_Solids As New VISICAD.VISIList
        Dim myBody As New VISICAD.VISIBody
        Dim BID1, AID1 As Long
        Dim code1, supp1, note1 As String
        Dim code_list As New ArrayList
        Dim note_list As New ArrayList
        Dim solid_id_list As New ArrayList
        Dim tmp_array(1000, 1, 1) As String
        Dim full_list As String = ""
        Dim q1, q2 As Short
        Dim code_a As String
        Dim code_b As String
        Dim note_a As String
        Dim note_b As String
        Dim TableA_Fields As New VISICAD.VISIStringsCollection
        Dim TableA_Values As New VISICAD.VISIStringsCollection


        Dim i, j As Integer

        VisiApp.Visible = 1
        List_Bodys.Init(1000, 7)

        'Reads all Solids
        VisiSF.ReadAllSolids()
        List_Bodys = VisiSF.ResultList
        List_Solids.Init(List_Bodys.Count, 7)

        ' The solids are copied into List_Solids before Reset is called on the result list, and
        ' the later loops read only from this copy.
        For i = 1 To List_Bodys.Count
            List_Solids.AddItem(List_Bodys.Item(i))
        Next

        List_Bodys.Reset()

        'Gets solids data
        For i = 1 To List_Solids.Count
            BID1 = 0
            AID1 = 0
            myBody = List_Solids.Item(i)
            myBody.GetBodyID(BID1)
            VisiAM.GetAssemblyIDBySolidEntity(BID1, AID1)
            ' When a solid belongs to an assembly, the assembly ID replaces the body ID. Contains
            ' then keeps one entry per ID, so several solids of one assembly count only once.
            If AID1 > 0 Then BID1 = AID1
            If Not solid_id_list.Contains(BID1) Then solid_id_list.Add(BID1)
        Next

        'Gets parts attributes
        For i = 0 To solid_id_list.Count - 1
            code1 = ""
            supp1 = ""
            note1 = ""
            BID1 = solid_id_list(i)
            VisiAM.GetFieldsByEntityID(BID1, TableA_Fields, TableA_Values)

            For j = 0 To TableA_Fields.Count - 1
                ' Field names are matched in several languages. If a field appears twice, the
                ' later value overwrites the earlier one.
                If TableA_Fields(j) = "Code" Or TableA_Fields(j) = "Codice" Or TableA_Fields(j) = "Codigo" Then
                    code1 = TableA_Values(j)
                ElseIf TableA_Fields(j) = "Lieferant" Or TableA_Fields(j) = "Supplier" Or TableA_Fields(j) = "Fornitore" Or TableA_Fields(j) = "Fournisseur" Or TableA_Fields(j) = "Proveedor" Then
                    supp1 = TableA_Values(j)
                ElseIf TableA_Fields(j) = "Bemerkung" Or TableA_Fields(j) = "Note" Or TableA_Fields(j) = "Nota" Then
                    note1 = TableA_Values(j)
                End If
            Next j

            ' Add to list only Midavan standard parts 
            If supp1 = "Midavan" Then
                If code1 <> "" Then
                    code_list.Add(code1)
                    If note1 <> "" Then
                        note_list.Add(note1)
                    Else
                        ' A missing note is stored as "0", which later drops the note column from
                        ' the output. A real note of "0" is handled the same way.
                        note_list.Add("0")
                    End If

                End If
            End If

        Next

        ' Each row r holds the code at (r,0,0), the quantity as text at (r,1,0), starting at 1,
        ' and the note at (r,1,1).
        ReDim tmp_array(0 To code_list.Count - 1, 0 To 1, 0 To 1)

        For i = 1 To code_list.Count
            tmp_array(i - 1, 0, 0) = code_list(i - 1)
            tmp_array(i - 1, 1, 0) = 1
            tmp_array(i - 1, 1, 1) = note_list(i - 1)
        Next

        For i = 1 To code_list.Count
            code_a = tmp_array(i - 1, 0, 0)
            note_a = tmp_array(i - 1, 1, 1)
            For j = 1 To code_list.Count - 1
                If i <> j Then
                    code_b = tmp_array(j - 1, 0, 0)
                    note_b = tmp_array(j - 1, 1, 1)
                    ' When the code and note are equal, the quantity moves to row i and row j
                    ' drops to 0, and zero rows are skipped later. Example: with two rows "A" and
                    ' "A", both noted "0", i=1 skips j=1; at i=2, j=1 matches, so row 2 becomes
                    ' 1+1=2 and row 1 becomes 0, giving one line "A", tab, "2".
                    If code_b = code_a And note_a = note_b Then
                        q1 = tmp_array(i - 1, 1, 0)
                        q2 = tmp_array(j - 1, 1, 0)
                        tmp_array(i - 1, 1, 0) = q1 + q2
                        tmp_array(j - 1, 1, 0) = 0
                    End If
                End If
            Next
        Next

        For i = 1 To code_list.Count

            ' If quantity is greater than zero and note exits
            If tmp_array(i - 1, 1, 0) <> 0 And tmp_array(i - 1, 1, 1) <> "0" Then
                full_list = full_list & tmp_array(i - 1, 0, 0) & vbTab & tmp_array(i - 1, 1, 0) & vbTab & tmp_array(i - 1, 1, 1) & vbCrLf
            ElseIf tmp_array(i - 1, 1, 0) <> 0 And tmp_array(i - 1, 1, 1) = "0" Then
                full_list = full_list & tmp_array(i - 1, 0, 0) & vbTab & tmp_array(i - 1, 1, 0) & vbCrLf
            End If

        Next i

        ' Copy to the clipboard
        If full_list <> "" Then
            ' The clipboard is cleared and filled only when at least one line was produced;
            ' otherwise it is left untouched and an error message is shown.
            Clipboard.Clear()
            Clipboard.SetText(full_list)
            MsgBox(My.Resources.Resource.MsgSuccess, vbInformation)
        Else
            MsgBox(My.Resources.Resource.MsgClipboardEmpty, vbCritical)
        End If

    End Sub
End Module
