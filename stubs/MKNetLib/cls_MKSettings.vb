' Stand-in for MKNetLib's settings store, written from the calls in this program's forms: key/values
' kept beside a data set, saved with the data set's rows to one XML file and read back from it.

Public Class cls_MKSettings
    Private Const ValuesTableName As String = "MKSettings"

    Private ReadOnly _dataSet As DataSet
    Private ReadOnly _values As New Dictionary(Of String, Object)

    Public Sub New(dataSet As DataSet)
        _dataSet = dataSet
    End Sub

    ''' <summary>The data read by the last Load, in a data set of the same schema.</summary>
    Public Property DS_Settings As DataSet

    Private Shared Function AddValuesTable(target As DataSet) As DataTable
        Dim values As DataTable = target.Tables.Add(ValuesTableName)
        values.Columns.Add("Key")
        values.Columns.Add("Value")
        Return values
    End Function

    Public Sub SetValue(key As String, value As Object)
        _values(key) = value
    End Sub

    ''' <summary>The value stored under key; Nothing where unset.</summary>
    Public Function GetValue(key As String) As Object
        Dim value As Object = Nothing
        _values.TryGetValue(key, value)
        Return value
    End Function

    ''' <summary>Asks for a file and writes the data set's rows and the key/values to it as XML.</summary>
    Public Sub Save(title As String, filter As String, filterIndex As Integer, defaultExt As String, initialDirectory As String)
        Dim fileName As String = cls_MKFileSupport.AskFile(New SaveFileDialog(), title, filter, filterIndex, defaultExt, initialDirectory)
        If fileName = "" Then Exit Sub
        Dim output As DataSet = _dataSet.Copy()
        Dim values As DataTable = AddValuesTable(output)
        For Each pair In _values
            values.Rows.Add(pair.Key, pair.Value)
        Next
        output.WriteXml(fileName)
    End Sub

    ''' <summary>
    ''' Asks for a file written by Save and reads it back: the rows into DS_Settings, the key/values
    ''' into this store. False when the dialog is cancelled.
    ''' </summary>
    Public Function Load(title As String, filter As String, filterIndex As Integer, defaultExt As String, initialDirectory As String) As Boolean
        Dim fileName As String = cls_MKFileSupport.OpenFile(title, filter, filterIndex, defaultExt, initialDirectory)
        If fileName = "" Then Return False
        Dim data As DataSet = _dataSet.Clone()
        Dim values As DataTable = AddValuesTable(data)
        data.ReadXml(fileName, XmlReadMode.IgnoreSchema)
        _values.Clear()
        For Each row As DataRow In values.Rows
            _values(CStr(row("Key"))) = row("Value")
        Next
        data.Tables.Remove(values)
        DS_Settings = data
        Return True
    End Function
End Class
