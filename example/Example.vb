' Plays the service client's part: hands finished calls to handlers of their completed events.
' Usage: Example.exe <Getblth's value: true|false> <RetrieveReportAbsen's DataSet as XML>
Module Example
    ''' <summary>
    ''' Both arguments are required: args(0) must parse as a Boolean, and args(1) is the XML source
    ''' that ReadXml loads. Missing or malformed input throws before any handler runs.
    ''' </summary>
    Sub Main(args As String())
        Dim onGetblth As GetblthCompletedEventHandler = Sub(sender, e) Console.WriteLine("Getblth: " & e.Result)
        ' The results array holds the single return value, and Error and Cancelled stay empty, so
        ' e.Result yields the parsed Boolean.
        onGetblth(Nothing, New GetblthCompletedEventArgs(New Object() {Boolean.Parse(args(0))}, Nothing, False, Nothing))

        Dim report As New DataSet()
        report.ReadXml(args(1))
        Dim onReport As RetrieveReportAbsenCompletedEventHandler = AddressOf PrintReport
        onReport(Nothing, New RetrieveReportAbsenCompletedEventArgs(New Object() {report}, Nothing, False, Nothing))
        ' This call passes no results but an Error, so PrintReport takes its failure branch.
        ' Reading e.Result here would throw instead.
        onReport(Nothing, New RetrieveReportAbsenCompletedEventArgs(Nothing, New Exception("service unreachable"), False, Nothing))
    End Sub

    Sub PrintReport(sender As Object, e As RetrieveReportAbsenCompletedEventArgs)
        If e.Error IsNot Nothing Then
            Console.WriteLine("RetrieveReportAbsen failed: " & e.Error.Message)
            Return
        End If
        ' Only the first table is printed, one line per row with its fields joined by commas.
        For Each row As DataRow In e.Result.Tables(0).Rows
            Console.WriteLine(String.Join(", ", row.ItemArray))
        Next
    End Sub
End Module
