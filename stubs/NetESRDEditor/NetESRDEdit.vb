' A stand-in for the ESRD claim editor library, which can't be had here. It checks the records that
' DE.FormatEditorRecords builds and maps their diagnoses to comorbidity codes in an X record. It
' keeps no tables and has no licence of its own.
Public Class NetESRDEdit
    Implements IDisposable

    Private Const RecordLength As Integer = 200

    ' Leading characters of a diagnosis, without dots, and the comorbidity category they name.
    Private Shared ReadOnly Icd9Categories As String(,) = {
        {"578", "MA"}, {"481", "MB"}, {"482", "MB"}, {"420", "MC"},
        {"2387", "MD"}, {"282", "ME"}, {"2731", "MF"}}
    Private Shared ReadOnly Icd10Categories As String(,) = {
        {"K920", "MA"}, {"K921", "MA"}, {"K922", "MA"}, {"J13", "MB"}, {"J14", "MB"}, {"J15", "MB"},
        {"I30", "MC"}, {"I32", "MC"}, {"D46", "MD"}, {"D55", "ME"}, {"D56", "ME"}, {"D57", "ME"},
        {"D58", "ME"}, {"D472", "MF"}}

    Public Property inputdata As String
    Public Property inputlinecount As Integer
    Public Property returncode As Integer
    Public Property ResultsData As String

    Public ReadOnly Property Version As String
        Get
            Return "4.6.11.1"
        End Get
    End Property

    Public Sub esrdEdit()
        ResultsData = ""
        Try
            returncode = Edit()
        Catch ex As Exception
            returncode = 11
            ResultsData = ex.Message
        End Try
    End Sub

    Private Function Edit() As Integer
        Dim count As Integer = Len(inputdata) \ RecordLength
        If count < 2 OrElse Len(inputdata) Mod RecordLength <> 0 Then Return 9
        Dim records(count - 1) As String
        For i As Integer = 0 To count - 1
            records(i) = Mid(inputdata, i * RecordLength + 1, RecordLength)
        Next
        Dim kind As String = Left(records(1), 1)
        If Left(records(0), 1) <> "C" OrElse (kind <> "D" AndAlso kind <> "E") Then Return 9
        For i As Integer = 2 To count - 1
            If Left(records(i), 1) <> "L" Then Return 9
        Next
        If count - 2 < 1 OrElse count - 2 <> inputlinecount Then Return 10

        Dim fromDate, thruDate, lineDate As Date
        If Not ParseDate(Mid(records(0), 23, 8), fromDate) OrElse
           Not ParseDate(Mid(records(0), 31, 8), thruDate) OrElse fromDate > thruDate Then Return 1
        For i As Integer = 2 To count - 1
            If Not ParseDate(Mid(records(i), 37, 8), lineDate) OrElse
               lineDate < fromDate OrElse lineDate > thruDate Then Return 1
        Next
        If Mid(records(0), 53, 2) <> "72" Then Return 2

        ResultsData = Left("X" & Space(17) & Comorbidities(records(1)) & Space(RecordLength), RecordLength)
        Return 0
    End Function

    Private Shared Function ParseDate(text As String, ByRef value As Date) As Boolean
        Return Date.TryParseExact(text, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture,
                                  Globalization.DateTimeStyles.None, value)
    End Function

    ' The codes of the categories found, two characters each, each once, in the order of the
    ' diagnoses.
    Private Shared Function Comorbidities(record As String) As String
        Dim width As Integer = If(Left(record, 1) = "D", 6, 8)
        Dim table As String(,) = If(width = 6, Icd9Categories, Icd10Categories)
        Dim codes As String = ""
        For slot As Integer = 0 To 9
            Dim diagnosis As String = Trim(Mid(record, 19 + slot * width, width)).Replace(".", "")
            If diagnosis = "" Then Continue For
            For row As Integer = 0 To table.GetUpperBound(0)
                Dim code As String = table(row, 1)
                If diagnosis.StartsWith(table(row, 0)) AndAlso Not codes.Contains(code) Then
                    codes &= code
                End If
            Next
        Next
        Return codes
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
