''' <summary>
''' Tests the export by pointing GUI_EXCEL.StartModule1.file at a temporary text file, calling
''' exportEXCEL, and comparing the cell lines it writes to the console with the expected rows. The
''' Export helper must set file before it calls exportEXCEL. Its Finally block undoes the console
''' redirection, the timer, the extra reader and the temporary file even when the export throws.
''' </summary>
Public Class ExportTests

    ' Runs the export on a file holding text and returns the cells that Excel's stand-in reports; a
    ' message box is closed and reported as "message". With readerOnly, another reader that lets
    ' others only read holds the file open meanwhile.
    Private Function Export(ByVal text As String, Optional ByVal readerOnly As Boolean = False) As String()
        Dim path As String = IO.Path.GetTempFileName()
        File.WriteAllText(path, text)
        Dim report As New StringWriter
        Dim out As TextWriter = Console.Out
        Console.SetOut(report)
        Dim other As FileStream = If(readerOnly, New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.Read), Nothing)
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   ' ToArray copies the open forms first, because cancelling a
                                   ' dialog closes it and would change OpenForms while it is being
                                   ' enumerated.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       report.WriteLine("message")
                                       f.DialogResult = DialogResult.Cancel
                                   Next
                               End Sub
        timer.Start()
        Try
            GUI_EXCEL.StartModule1.file = path
            GUI_EXCEL.StartModule1.exportEXCEL()
        Finally
            timer.Dispose()
            If other IsNot Nothing Then other.Close()
            Console.SetOut(out)
            File.Delete(path)
        End Try
        ' Empty entries are removed, but a line such as "R2C3 = " is kept, so an empty cell still
        ' counts.
        Return report.ToString().Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub EachLineFillsOneRowWithOneValuePerCell()
        Assert.Equal(New String() {"R1C1 = 1", "R1C2 = 2.5", "R1C3 = -3", "R2C1 = 4", "R2C2 = 5", "R2C3 = 6E-2",
                                   "R3C1 = 7", "R3C2 = 8", "R3C3 = 9"}, Export("1 2.5 -3" & vbLf & "4 5 6E-2" & vbLf & "7 8 9" & vbLf))
    End Sub

    <Fact>
    Public Sub AShorterLineLeavesItsLastCellsEmpty()
        Assert.Equal(New String() {"R1C1 = 1", "R1C2 = 2", "R1C3 = 3", "R2C1 = 4", "R2C2 = 5", "R2C3 = "}, Export("1 2 3" & vbLf & "4 5" & vbLf))
    End Sub

    <Fact>
    Public Sub AFileThatAnotherProgramReadsIsExported()
        Assert.Equal(New String() {"R1C1 = 1", "R1C2 = 2"}, Export("1 2" & vbLf, True))
    End Sub

    <Fact>
    Public Sub RepeatedSpacesGiveNoEmptyCells()
        ' Leading, trailing and doubled spaces must all be skipped, so the result is three cells
        ' with no empty ones between them.
        Assert.Equal(New String() {"R1C1 = 10", "R1C2 = 20", "R1C3 = 30"}, Export("  10   20  30  " & vbLf))
    End Sub

End Class
