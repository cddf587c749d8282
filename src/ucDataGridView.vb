''' <summary>
''' DataGridView that commits a combo box or check box cell as soon as its value is picked, so
''' CellValueChanged runs at once instead of when the cell is left.
''' </summary>
Public Class ucDataGridView
    Inherits DataGridView

    Protected Overrides Sub OnCurrentCellDirtyStateChanged(ByVal e As EventArgs)
        MyBase.OnCurrentCellDirtyStateChanged(e)

        If IsCurrentCellDirty AndAlso (TypeOf CurrentCell Is DataGridViewComboBoxCell OrElse TypeOf CurrentCell Is DataGridViewCheckBoxCell) Then
            CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub

    ''' <summary>
    ''' Mono ends the edit on leaving by removing the editing control, and the grid's container, which
    ''' still held that control as active, then focused its next control instead of the one clicked:
    ''' text typed there was lost and a combo picked there was never validated. The clicked control
    ''' takes the focus back once the change of focus is over.
    ''' </summary>
    Protected Overrides Sub OnLeave(ByVal e As EventArgs)
        Dim entered As Control = FindForm()
        Do While TypeOf entered Is ContainerControl AndAlso CType(entered, ContainerControl).ActiveControl IsNot Nothing
            entered = CType(entered, ContainerControl).ActiveControl
        Loop
        MyBase.OnLeave(e)
        If Not entered.Focused Then BeginInvoke(Sub() entered.Focus())
    End Sub

    Protected Overrides Sub OnColumnAdded(ByVal e As DataGridViewColumnEventArgs)
        MyBase.OnColumnAdded(e)
        If TypeOf e.Column Is DataGridViewComboBoxColumn Then e.Column.CellTemplate = New ValueComboBoxCell
        If TypeOf e.Column Is DataGridViewCheckBoxColumn Then e.Column.CellTemplate = New ValueCheckBoxCell
        If TypeOf e.Column Is DataGridViewTextBoxColumn Then e.Column.CellTemplate = New NullTextBoxCell
    End Sub

    ''' <summary>
    ''' Mono's combo box cell shows and stores the text of the picked item. This one maps between
    ''' the ValueMember and the DisplayMember of its list, as .NET's does.
    ''' </summary>
    Private Class ValueComboBoxCell
        Inherits DataGridViewComboBoxCell

        Private Function Lookup(ByVal key As Object, ByVal fromMember As String, ByVal toMember As String) As Object
            For Each item As Object In CType(DataSource, IEnumerable)
                Dim props As ComponentModel.PropertyDescriptorCollection = ComponentModel.TypeDescriptor.GetProperties(item)
                If Object.Equals(props(fromMember).GetValue(item), key) Then Return props(toMember).GetValue(item)
            Next
            Return key
        End Function

        Protected Overrides Function GetFormattedValue(ByVal value As Object, ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, ByVal valueTypeConverter As ComponentModel.TypeConverter, ByVal formattedValueTypeConverter As ComponentModel.TypeConverter, ByVal context As DataGridViewDataErrorContexts) As Object
            Return MyBase.GetFormattedValue(Lookup(value, ValueMember, DisplayMember), rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
        End Function

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As ComponentModel.TypeConverter, ByVal valueTypeConverter As ComponentModel.TypeConverter) As Object
            Return Lookup(formattedValue, DisplayMember, ValueMember)
        End Function
    End Class

    ''' <summary>
    ''' Mono's check box cell shows and toggles only Boolean values. This one shows a number column
    ''' as ticked where it matches TrueValue (or, with no TrueValue, where it is not zero) and stores
    ''' TrueValue or FalseValue, as .NET's does.
    ''' </summary>
    Private Class ValueCheckBoxCell
        Inherits DataGridViewCheckBoxCell

        Protected Overrides Function GetValue(ByVal rowIndex As Integer) As Object
            Dim value As Object = MyBase.GetValue(rowIndex)
            If value Is Nothing OrElse IsDBNull(value) OrElse TypeOf value Is Boolean Then Return value
            If TrueValue Is Nothing Then Return CBool(value)
            Return value.ToString() = TrueValue.ToString()
        End Function

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As ComponentModel.TypeConverter, ByVal valueTypeConverter As ComponentModel.TypeConverter) As Object
            If TrueValue Is Nothing Then Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
            Return If(CBool(formattedValue), TrueValue, FalseValue)
        End Function
    End Class

    ''' <summary>
    ''' Mono's cell parses an empty text as a number (and fails) where .NET's stores null; Mono also
    ''' commits a cell that was only entered, so an empty number cell showed its error endlessly, a
    ''' C2 cell failed on its own currency text and a new task's empty name became null. A text that
    ''' is still the one shown keeps the cell's value.
    ''' </summary>
    Private Class NullTextBoxCell
        Inherits DataGridViewTextBoxCell

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, ByVal cellStyle As DataGridViewCellStyle, ByVal formattedValueTypeConverter As ComponentModel.TypeConverter, ByVal valueTypeConverter As ComponentModel.TypeConverter) As Object
            If Equals(formattedValue, GetFormattedValue(Value, RowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, DataGridViewDataErrorContexts.Formatting)) Then Return Value
            If String.Empty.Equals(formattedValue) AndAlso ValueType IsNot GetType(String) Then Return DBNull.Value
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, formattedValueTypeConverter, valueTypeConverter)
        End Function
    End Class

End Class
