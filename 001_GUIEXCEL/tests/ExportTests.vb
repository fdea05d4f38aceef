Public Class ExportTests

    ' Runs the export on a file holding text and returns the cells that Excel's stand-in reports.
    Private Function Export(ByVal text As String) As String()
        Dim path As String = IO.Path.GetTempFileName()
        File.WriteAllText(path, text)
        Dim report As New StringWriter
        Dim out As TextWriter = Console.Out
        Console.SetOut(report)
        Try
            GUI_EXCEL.StartModule1.file = path
            GUI_EXCEL.StartModule1.exportEXCEL()
        Finally
            Console.SetOut(out)
            File.Delete(path)
        End Try
        Return report.ToString().Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub EachLineFillsOneRowWithOneValuePerCell()
        Assert.Equal(New String() {"R1C1 = 1", "R1C2 = 2.5", "R1C3 = -3", "R2C1 = 4", "R2C2 = 5", "R2C3 = 6E-2",
                                   "R3C1 = 7", "R3C2 = 8", "R3C3 = 9"}, Export("1 2.5 -3" & vbLf & "4 5 6E-2" & vbLf & "7 8 9" & vbLf))
    End Sub

    <Fact>
    Public Sub RepeatedSpacesGiveNoEmptyCells()
        Assert.Equal(New String() {"R1C1 = 10", "R1C2 = 20", "R1C3 = 30"}, Export("  10   20  30  " & vbLf))
    End Sub

End Class
