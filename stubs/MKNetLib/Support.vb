' Stand-in for MKNetLib's helper classes, written from the calls in this program's forms.

Public Class cls_MKTypeConverter
    ''' <summary>Gives defaultValue where value is Nothing or DBNull, else value.</summary>
    Public Shared Function NZ(value As Object, defaultValue As Object) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return defaultValue
        Return value
    End Function

    Public Shared Function NZ(Of T)(value As Object, defaultValue As T) As T
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return defaultValue
        If TypeOf value Is T Then Return DirectCast(value, T)
        Return CType(Convert.ChangeType(value, GetType(T)), T)
    End Function

    ''' <summary>True for Nothing, DBNull and a value whose text is empty.</summary>
    Public Shared Function IsNullNothingOrEmpty(value As Object) As Boolean
        Return value Is Nothing OrElse TypeOf value Is DBNull OrElse value.ToString() = ""
    End Function
End Class

Public Class cls_MKFileSupport
    ''' <summary>The log that AppendLog writes to when it is given no file name.</summary>
    Public Shared Property LogFileName As String = ""

    ''' <summary>Asks for a file to open; "" when cancelled.</summary>
    Public Shared Function OpenFile(title As String, filter As String, filterIndex As Integer,
                                    defaultExt As String, initialDirectory As String) As String
        Return AskFile(New OpenFileDialog(), title, filter, filterIndex, defaultExt, initialDirectory)
    End Function

    Friend Shared Function AskFile(dialog As FileDialog, title As String, filter As String, filterIndex As Integer,
                                   defaultExt As String, initialDirectory As String) As String
        Using dialog
            dialog.Title = title
            dialog.Filter = filter
            dialog.FilterIndex = filterIndex
            dialog.DefaultExt = defaultExt
            dialog.InitialDirectory = initialDirectory
            Return If(dialog.ShowDialog() = DialogResult.OK, dialog.FileName, "")
        End Using
    End Function

    ''' <summary>Asks for a folder; "" when cancelled.</summary>
    Public Shared Function OpenFolder(description As String, selectedPath As String, showNewFolderButton As Boolean) As String
        Using dialog As New FolderBrowserDialog()
            dialog.Description = description
            dialog.SelectedPath = selectedPath
            dialog.ShowNewFolderButton = showNewFolderButton
            Return If(dialog.ShowDialog() = DialogResult.OK, dialog.SelectedPath, "")
        End Using
    End Function

    ''' <summary>
    ''' Appends text to fileName, or to LogFileName where fileName is "", with the date and time
    ''' before it where withTime, ending the line where endLine.
    ''' </summary>
    Public Shared Sub AppendLog(text As String, withTime As Boolean, endLine As Boolean, fileName As String)
        If withTime Then text = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & text
        If endLine Then text &= Environment.NewLine
        File.AppendAllText(If(String.IsNullOrEmpty(fileName), LogFileName, fileName), text)
    End Sub
End Class

''' <summary>Collects the files below a folder, subfolders included.</summary>
Public Class cls_MKFileSearch
    Public ReadOnly Property Files As New List(Of FileInfo)

    Public Sub New(startDirectory As DirectoryInfo, title As String, text As String)
    End Sub

    ''' <summary>Adds every file below directory that fits pattern (Nothing: all files) to Files.</summary>
    Public Sub Search(directory As DirectoryInfo, text As String, pattern As String)
        Files.AddRange(directory.GetFiles(If(pattern, "*"), SearchOption.AllDirectories))
    End Sub
End Class

Public Class cls_MKStringSupport
    Public Class FuzzySearch
        ''' <summary>The edit distance: insertions, deletions and substitutions that turn a into b.</summary>
        Public Shared Function LevenshteinDistance(a As String, b As String) As Integer
            Dim previous(b.Length) As Integer
            Dim current(b.Length) As Integer
            For j As Integer = 0 To b.Length
                previous(j) = j
            Next
            For i As Integer = 1 To a.Length
                current(0) = i
                For j As Integer = 1 To b.Length
                    Dim cost As Integer = If(a(i - 1) = b(j - 1), 0, 1)
                    current(j) = Math.Min(Math.Min(current(j - 1) + 1, previous(j) + 1), previous(j - 1) + cost)
                Next
                Dim swap As Integer() = previous
                previous = current
                current = swap
            Next
            Return previous(b.Length)
        End Function

        ''' <summary>The entries whose similarity to word, 1 - distance / longer length, is at least threshold.</summary>
        Public Shared Function Search(word As String, list As List(Of String), threshold As Double) As List(Of String)
            Dim found As New List(Of String)
            For Each entry As String In list
                Dim longer As Integer = Math.Max(word.Length, entry.Length)
                Dim similarity As Double = If(longer = 0, 1.0, 1 - LevenshteinDistance(word, entry) / longer)
                If similarity >= threshold Then found.Add(entry)
            Next
            Return found
        End Function
    End Class
End Class
