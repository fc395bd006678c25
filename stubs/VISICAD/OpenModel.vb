' Stand-in for the CAD: the open model is the text file named by VISI_MODEL (unset: no model).
' One entity a line, columns separated by tabs; blank lines and lines that start with # are skipped:
'   solid<TAB>ID<TAB>ASSEMBLY-ID[<TAB>Field=Value]...   (ASSEMBLY-ID 0: in no assembly)
'   assembly<TAB>ID[<TAB>Field=Value]...
Friend Class ModelEntity
    Public Kind As String
    Public ID As Long
    Public AssemblyID As Long
    Public Fields As New List(Of String)
    Public Values As New List(Of String)
End Class

Friend Module OpenModel

    ''' <summary>Reads the open model anew, its entities in the file's order.</summary>
    Function ReadEntities() As List(Of ModelEntity)
        Dim entities As New List(Of ModelEntity)
        Dim path As String = Environment.GetEnvironmentVariable("VISI_MODEL")
        If String.IsNullOrEmpty(path) Then Return entities

        For Each line As String In IO.File.ReadAllLines(path)
            If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
            Dim columns As String() = line.Split(vbTab)
            Dim entity As New ModelEntity With {.Kind = columns(0), .ID = CLng(columns(1))}
            Dim first As Integer = 2
            If entity.Kind = "solid" Then
                entity.AssemblyID = CLng(columns(2))
                first = 3
            End If
            For c As Integer = first To columns.Length - 1
                Dim pair As String() = columns(c).Split(New Char() {"="c}, 2)
                entity.Fields.Add(pair(0))
                entity.Values.Add(If(pair.Length > 1, pair(1), ""))
            Next
            entities.Add(entity)
        Next
        Return entities
    End Function

End Module
