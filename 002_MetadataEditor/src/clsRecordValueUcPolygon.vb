''' <summary>
''' Snapshots a ucPolygon's rows as two parallel string lists, X and Y, kept aligned by index, after
''' the base handling. compare requires the same control object, the same X count, and equal X and Y
''' strings at every index.
''' </summary>
Public Class clsRecordValueUcPolygon
    Inherits clsRecordValue

    Private _ValueListX As IList(Of String) = New List(Of String)()
    Private _ValueListY As IList(Of String) = New List(Of String)()

    Public ReadOnly Property ValuesX() As IList(Of String)
        Get
            Return _ValueListX
        End Get
    End Property
    Public ReadOnly Property ValuesY() As IList(Of String)
        Get
            Return _ValueListY
        End Get
    End Property


    Public Overrides Sub setControlValue(ByRef targetControl As Control)
        MyBase.setControlValue(targetControl)

        If TypeOf targetControl Is ucPolygon Then

            Dim pg As ucPolygon = CType(targetControl, ucPolygon)

            ' The loop runs over the X row count, and the Y entry at the same index is read in
            ' each pass. For example, three X rows give three entries in each list.
            For i As Integer = 0 To pg.RowDatasX.Count - 1
                _ValueListX.Add(pg.RowDatasX(i))
                _ValueListY.Add(pg.RowDatasy(i))
            Next

        End If

    End Sub

    Public Overrides Function compare(ByRef recordValue As clsRecordValue) As Boolean
        If Not TypeOf recordValue Is clsRecordValueUcPolygon Then
            Return False
        End If

        If currentUcControl Is recordValue.currentUcControl Then

            ' Only the X lists are counted. Because both lists are filled together, their lengths
            ' match for records built by setControlValue.
            If _ValueListX.Count <> CType(recordValue, clsRecordValueUcPolygon).ValuesX.Count Then
                Return False
            End If

            For i As Integer = 0 To _ValueListX.Count - 1
                ' A difference in either coordinate at any index makes the records unequal.
                If _ValueListX(i) <> CType(recordValue, clsRecordValueUcPolygon).ValuesX(i) Or _ValueListY(i) <> CType(recordValue, clsRecordValueUcPolygon).ValuesY(i) Then
                    Return False
                End If
            Next

            Return True

        End If

        Return False

    End Function

End Class
