''' <summary>
''' Checks the file writers, the culture handling and the rounding helper by calling them directly,
''' with no window open. The first test fills each table of a typed DataSet with placeholder values,
''' writes it, and checks chosen lines of the output. The second writes the same project under two
''' cultures and compares the text. The theory pins the results of SigDig's two rounding methods.
''' </summary>
Public Class OtherClassesTests

    <Fact>
    Public Sub RamInputFileWritesEachBlockInItsPlace()
        Dim data As New VleachGUI.XMLSchemaRamChlorINIT
        For Each table As DataTable In data.Tables
            Dim row As DataRow = table.NewRow()
            For Each column As DataColumn In table.Columns
                ' String columns get "C1" and all other columns get 2, so the two values set below
                ' stand out in the output.
                If column.DataType Is GetType(String) Then row(column) = "C1" Else row(column) = 2
            Next
            table.Rows.Add(row)
        Next
        data.Tables(0).Rows(0)("czero") = 0.5
        data.Tables(1).Rows(0)("RateConstant") = 0.25
        Dim file As String = Path.GetTempFileName()
        Call New VleachGUI.RamInputFile().WriteInp(data, file)
        Dim lines() As String = IO.File.ReadAllLines(file)
        IO.File.Delete(file)
        Assert.Equal("***source zone parameters", lines(0))
        Assert.Equal("0.5, 2., 2., 2., 2., 2.", lines(2))
        ' The + 2 skips the first comma and the space after it; the fifth value prints as "2" with
        ' no point, unlike the reals around it.
        Assert.Equal("2., 2., 2., 2., 2, 2., 2.", lines(8).Substring(lines(8).IndexOf(",") + 2))
        ' Component C1, zone 2, period 2: the only rate row matches zone 2 and period 2.
        Assert.Contains("0., 0.25, 0.", lines)
        Assert.Equal("2, 2., 2.", lines(lines.Length - 1))
    End Sub

    ' The model's input files and the rounding read and write reals with a point in any culture.
    <Fact>
    Public Sub RealsKeepTheirPointUnderACommaCulture()
        Dim data As New VleachGUI.XMLSchemaRemFuelINIT
        data.ReadXml(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SystemFiles", "SysProjStart.rfl"))
        Dim files(1) As String
        Dim rounded As Object = Nothing
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        ' Pass 0 writes under en-US and pass 1 under de-DE; the Finally puts the culture back even
        ' if a write fails.
        For i As Integer = 0 To 1
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(If(i = 0, "en-US", "de-DE"))
            Dim file As String = Path.GetTempFileName()
            Try
                Call New VleachGUI.RemFuelInputFile().WriteInp(data, file)
                files(i) = IO.File.ReadAllText(file) & New VleachGUI.RamInputFile().Db(0.25)
                rounded = New VleachGUI.SigDig().sigdig(1.25, 2)
            Finally
                Threading.Thread.CurrentThread.CurrentCulture = culture
                IO.File.Delete(file)
            End Try
        Next
        ' Equal text means the comma decimal separator of de-DE changed nothing.
        Assert.Equal(files(0), files(1))
        Assert.EndsWith("0.25", files(1))
        Assert.Equal("01.2", rounded)
    End Sub

    <Theory>
    <InlineData(2.47256, 2, "02.5", "2.5")>
    <InlineData(1.25, 2, "01.2", "1.2")>
    <InlineData(1.35, 2, "01.4", "1.4")>
    <InlineData(0.012345, 3, "0.0123", ".0123")>
    <InlineData(98.76, 2, "099", "99")>
    Public Sub SigDigRoundsToSignificantDigitsHalvesToEven(ByVal value As Double, ByVal digits As Integer, ByVal rounded As String, ByVal shown As String)
        Dim sd As New VleachGUI.SigDig
        Assert.Equal(rounded, sd.sigdig(value, digits))
        ' The value reaches SDF as invariant text, so it always has a point; SDF drops the leading
        ' zero that sigdig keeps, for example "02.5" against "2.5".
        Assert.Equal(shown, sd.SDF(value.ToString(Globalization.CultureInfo.InvariantCulture), digits))
    End Sub

End Class
