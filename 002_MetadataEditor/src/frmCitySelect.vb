''' <summary>
''' Lets the user build a combined string from a two-level code list and splits such a string back
''' into the two levels. setCodeList must run first: it fills cmbPref with the distinct code values,
''' and picking one fills cmbCity with every value sharing that code. OK joins the two selections
''' into _value, raises OnChangeValue and hides the form. Assigning textValue goes through setValue,
''' which finds the first-level part by its ending character and preselects both combo boxes.
''' </summary>
Public Class frmCitySelect
    Private _value As String
    Private _codeList As IList(Of Code)

    Public Event OnChangeValue()

    Public Property textValue() As String
        Get
            Return _value
        End Get
        Set(ByVal value As String)
            setValue(value)
        End Set
    End Property

    Public Sub setCodeList(ByRef codeList As IList(Of Code))
        _codeList = codeList
        cmbPref.Items.Clear()
        cmbCity.Items.Clear()
        For Each c As Code In codeList
            ' Several entries can share one code, so each code is added to cmbPref only once.
            If cmbPref.Items.Contains(c.code) = False Then
                cmbPref.Items.Add(c.code)
            End If
        Next
    End Sub

    Private Sub cmbPref_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbPref.SelectedIndexChanged
        cmbCity.Items.Clear()
        For Each c As Code In _codeList
            If cmbPref.Text = c.code Then
                cmbCity.Items.Add(c.value)
            End If
        Next
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        ' If no city is chosen, the result is the first-level text alone.
        _value = cmbPref.Text & cmbCity.Text
        RaiseEvent OnChangeValue()
        Me.Hide()

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Hide()
    End Sub

    Private Sub setValue(ByVal value As String)
        Dim offsetP = -1

        offsetP = value.IndexOf("都")
        ' Each suffix is tried only until one gives a listed prefix. For example, with 京都府 listed
        ' but not 京都, "京都府京都市" matches 都 at index 1 but fails, skips 道, and then 府 at index 2
        ' gives 京都府.
        If offsetP = -1 OrElse cmbPref.Items.Contains(value.Substring(0, offsetP + 1)) = False Then offsetP = value.IndexOf("道")
        If offsetP = -1 OrElse cmbPref.Items.Contains(value.Substring(0, offsetP + 1)) = False Then offsetP = value.IndexOf("府")
        If offsetP = -1 OrElse cmbPref.Items.Contains(value.Substring(0, offsetP + 1)) = False Then offsetP = value.IndexOf("県")
        If offsetP = -1 Then
            _value = ""
            Exit Sub
        End If
        ' The last suffix tried may still give an unlisted prefix, which clears _value.
        If cmbPref.Items.Contains(value.Substring(0, offsetP + 1)) = True Then
            ' Setting SelectedItem fires cmbPref_SelectedIndexChanged, which refills cmbCity
            ' before the city lookup below.
            cmbPref.SelectedItem = value.Substring(0, offsetP + 1)
            _value = cmbPref.SelectedItem.ToString
        Else
            _value = ""
            Exit Sub
        End If

        ' The remainder must exactly match a listed value; otherwise _value keeps only the first
        ' part.
        If cmbCity.Items.Contains(value.Substring(offsetP + 1)) = True Then
            cmbCity.SelectedItem = value.Substring(offsetP + 1)
            _value += cmbCity.SelectedItem.ToString
        End If

    End Sub

End Class
