''' <summary>
''' The grid of the vouchers' and the IPD bill's lines, as .NET's DataGridView takes them. Mono's
''' grid, bound to a list, enters its empty last row before the line has an item, adds two items
''' and commits the first one empty, commits a new line after its first cell, shows a committed
''' new line twice, and raises no DataBindingComplete when lines are added or changed; its combo
''' box cells show and take the value itself, not the DisplayMember of the list's item.
''' </summary>
Public Class LinesGrid
    Inherits DataGridView

    Private lines As CurrencyManager
    Private moving As Boolean

    ''' <summary>
    ''' Moving to another row commits the line left; entering the empty last row gives it its item
    ''' first. The moves Mono makes meanwhile are refused.
    ''' </summary>
    Protected Overrides Function SetCurrentCellAddressCore(ByVal columnIndex As Integer, ByVal rowIndex As Integer, ByVal setAnchorCellAddress As Boolean, ByVal validateCurrentCell As Boolean, ByVal throughMouseClick As Boolean) As Boolean
        If lines IsNot Nothing AndAlso rowIndex >= 0 AndAlso (CurrentCell Is Nothing OrElse rowIndex <> CurrentCell.RowIndex) Then
            If moving Then Return False
            moving = True
            Try
                If Not CommitLine(Rows(rowIndex).DataBoundItem IsNot Nothing) Then Return False
                If Rows(rowIndex).DataBoundItem Is Nothing Then
                    ' The new line's row is the last one while its item is added, as on .NET.
                    AllowUserToAddRows = False
                    lines.AddNew()
                    AllowUserToAddRows = True
                End If
            Finally
                moving = False
            End Try
        End If
        Return MyBase.SetCurrentCellAddressCore(columnIndex, rowIndex, setAnchorCellAddress, validateCurrentCell, throughMouseClick)
    End Function

    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        MyBase.OnLeave(e)
        If lines IsNot Nothing Then CommitLine(True)
    End Sub

    ''' <summary>
    ''' Commits the current line. A line that can't be kept (a required cell left empty) stays
    ''' when the empty last row is next, as .NET keeps the cursor in it, and is given up otherwise.
    ''' </summary>
    Private Function CommitLine(ByVal giveUp As Boolean) As Boolean
        Try
            EndEdit()
            lines.EndCurrentEdit()
        Catch ex As Exception
            If Not giveUp Then Return False
            CurrentCell = Nothing
            lines.CancelCurrentEdit()
        End Try
        If RowCount > lines.Count + 1 Then lines.Refresh()
        Return True
    End Function

    Protected Overrides Sub OnDataSourceChanged(ByVal e As EventArgs)
        MyBase.OnDataSourceChanged(e)
        FollowLines()
    End Sub

    Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
        MyBase.OnBindingContextChanged(e)
        FollowLines()
    End Sub

    Private Sub FollowLines()
        If lines IsNot Nothing Then RemoveHandler lines.ListChanged, AddressOf LinesChanged
        lines = If(DataSource Is Nothing OrElse BindingContext Is Nothing, Nothing, CType(BindingContext(DataSource, DataMember), CurrencyManager))
        If lines IsNot Nothing Then AddHandler lines.ListChanged, AddressOf LinesChanged
    End Sub

    Private Sub LinesChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs)
        OnDataBindingComplete(New DataGridViewBindingCompleteEventArgs(e.ListChangedType))
    End Sub

    Protected Overrides Sub OnColumnAdded(ByVal e As DataGridViewColumnEventArgs)
        If TypeOf e.Column Is DataGridViewComboBoxColumn Then e.Column.CellTemplate = New ListCell
        MyBase.OnColumnAdded(e)
    End Sub

    ''' <summary>A combo box cell that shows its item's DisplayMember and takes its ValueMember.</summary>
    Private Class ListCell
        Inherits DataGridViewComboBoxCell

        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As System.ComponentModel.TypeConverter, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            Dim item As Object = Find(ValueMember, value)
            If item IsNot Nothing Then Return Member(item, DisplayMember)
            Return MyBase.GetFormattedValue(value, rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        End Function

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object
            Dim item As Object = Find(DisplayMember, formattedValue)
            If item IsNot Nothing Then Return Member(item, ValueMember)
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function

        Private Function Find(ByVal name As String, ByVal value As Object) As Object
            If DataSource Is Nothing OrElse String.IsNullOrEmpty(name) Then Return Nothing
            For Each item As Object In ListBindingHelper.GetList(DataSource)
                If Object.Equals(Member(item, name), value) Then Return item
            Next
            Return Nothing
        End Function

        Private Shared Function Member(ByVal item As Object, ByVal name As String) As Object
            Return System.ComponentModel.TypeDescriptor.GetProperties(item)(name).GetValue(item)
        End Function
    End Class
End Class
