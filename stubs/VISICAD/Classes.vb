' Stand-in for the CAD's COM automation classes (the CAD is a host program, not rebuilt here):
' only the members that the program calls, working on the model file that OpenModel reads.

Public Class VISIApplication
    Public Property Visible As Integer
End Class

Public Class VISIDatabase
End Class

Public Class VISIPick
End Class

Public Class VISIGeo
End Class

''' <summary>A list of CAD objects, counted from 1.</summary>
Public Class VISIList
    Private items As New List(Of Object)

    Public Sub Init(size As Integer, type As Integer)
        items = New List(Of Object)(size)
    End Sub

    Public Sub AddItem(item As Object)
        items.Add(item)
    End Sub

    Public ReadOnly Property Item(index As Integer) As Object
        Get
            Return items(index - 1)
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return items.Count
        End Get
    End Property

    Public Sub Reset()
        items.Clear()
    End Sub
End Class

Public Class VISIBody
    Friend ID As Long

    Public Sub GetBodyID(ByRef bodyId As Long)
        bodyId = ID
    End Sub
End Class

''' <summary>A list of strings, counted from 0.</summary>
Public Class VISIStringsCollection
    Friend ReadOnly Strings As New List(Of String)

    Default Public ReadOnly Property Item(index As Integer) As String
        Get
            Return Strings(index)
        End Get
    End Property

    Public ReadOnly Property Count As Integer
        Get
            Return Strings.Count
        End Get
    End Property
End Class

Public Class VISISolidFactory
    Public ReadOnly Property ResultList As New VISIList

    ''' <summary>Puts every solid of the open model into ResultList, in the file's order.</summary>
    Public Sub ReadAllSolids()
        ResultList.Reset()
        For Each entity As ModelEntity In ReadEntities()
            If entity.Kind = "solid" Then ResultList.AddItem(New VISIBody With {.ID = entity.ID})
        Next
    End Sub
End Class

Public Class VISIAssemblyManager

    ''' <summary>The assembly that holds the solid, 0 when it is in none.</summary>
    Public Sub GetAssemblyIDBySolidEntity(solidId As Long, ByRef assemblyId As Long)
        assemblyId = 0
        For Each entity As ModelEntity In ReadEntities()
            If entity.Kind = "solid" AndAlso entity.ID = solidId Then
                assemblyId = entity.AssemblyID
                Exit For
            End If
        Next
    End Sub

    ''' <summary>Replaces what fields and values hold with the entity's field names and values.</summary>
    Public Sub GetFieldsByEntityID(entityId As Long, fields As VISIStringsCollection, values As VISIStringsCollection)
        fields.Strings.Clear()
        values.Strings.Clear()
        For Each entity As ModelEntity In ReadEntities()
            If entity.ID = entityId Then
                fields.Strings.AddRange(entity.Fields)
                values.Strings.AddRange(entity.Values)
                Exit For
            End If
        Next
    End Sub

End Class
