' Shows model output as a ChartFX contour chart, one slice at a time, picked by time, depth and
' output column. LoadTime fills the four list boxes from the project's variables.var file.
' Changing a list, radio button or color then runs thRoutine. thRoutine reads the matching rows of
' a CSV file into the typed dataset, sets the titles and the data column, plots the rows and
' labels the series. The saved axis ranges let the current scale survive a reload when CheckBox2
' is checked.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Resources
Imports SoftwareFX.ChartFX


Public Class RamChlorOutCountour
    Inherits System.Windows.Forms.Form
#Region "Class Variables"
    ''' <summary>
    ''' Supplies actFlderPath, the folder that holds variables.var and the output CSV files.
    ''' </summary>
    Public projorg As ProjectOrg
    ''' <summary>
    ''' Holds a bare base name from setFile or a full path from LoadTime or LoadOuput, so setFile
    ''' must run again before each LoadOuput.
    ''' </summary>
    Public fileName As String
    ''' <summary>
    ''' Its first four entries label RadioButton4 to RadioButton7 and rename dataset columns 4 to 7.
    ''' </summary>
    Public arrName() As String
    ''' <summary>
    ''' Starts True so the first selection event, raised when LoadTime sets the index in code, is
    ''' skipped. The handler then clears it, so later user changes reload the chart.
    ''' </summary>
    Public list1 As Boolean = True
    Public list2 As Boolean = True
    Public list3 As Boolean = True
    ''' <summary>
    ''' Starts True so the first change of RadioButton4 is ignored. rButt2 does the same for
    ''' RadioButton1.
    ''' </summary>
    Public rButt As Boolean = True
    Public rButt2 As Boolean = True
    ''' <summary>
    ''' Column index (4 to 8) of the value being plotted. setChartTitles sets it from the checked
    ''' radio button.
    ''' </summary>
    Public dataInt As Integer
    Private GridColor As Drawing.Color
    Private PColor As Drawing.Color
    Private APColor As Drawing.Color
    ''' <summary>
    ''' Axis ranges saved before each reload, so loadChartData can put them back when CheckBox2 is
    ''' checked.
    ''' </summary>
    Private MinLast, MaxLast, XMinLast, XMaxLast As Double
#End Region

    ''' <summary>
    ''' arr must hold at least four entries, because the Load handler reads indices 0 to 3.
    ''' </summary>
    Sub New(ByVal p As ProjectOrg, ByVal arr() As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        projorg = p
        arrName = arr
    End Sub

    Private Sub RamChlorOutCountour_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Chart1.MenuBar = True
        Chart1.Printer.ForceColors = True
        Chart1.ToolBar = True

        ' Removes toolbar and menu entries by position, so the later index already reflects the
        ' earlier removal.
        Chart1.MenuBarObj.RemoveAt(4, 1)
        Chart1.ToolBarObj.RemoveAt(15, 1)
        Chart1.ToolBarObj.RemoveAt(0, 1)
        Chart1.Axis(3).Position = SoftwareFX.ChartFX.AxisPosition.Near
        GridColor = Color.Green
        PColor = Color.White
        APColor = Color.Red
        Chart1.Gallery = SoftwareFX.ChartFX.Gallery.Contour

        RadioButton4.Text = arrName(0)
        RadioButton5.Text = arrName(1)
        RadioButton6.Text = arrName(2)
        RadioButton7.Text = arrName(3)
        ' LoadTime sets ListBox3.SelectedIndex, and that handler has no skip flag, so the first
        ' chart load happens here.
        LoadTime()

        ' Zeroed after LoadTime, so any range saved by that first load is dropped.
        MinLast = 0.0R
        MaxLast = 0.0R
        XMinLast = 0.0R
        XMaxLast = 0.0R
    End Sub

#Region " Sub Routines "
#Region " Load Routine "
    ''' <summary>
    ''' Order matters here. The axis ranges are saved before anything changes, setFile runs before
    ''' LoadOuput builds the path, and setChartTitles sets dataInt before loadChartData reads it.
    ''' Any exception shows a single message and leaves the chart partly updated.
    ''' </summary>
    Public Sub thRoutine()
        Try
            MinLast = Chart1.AxisY.Min
            MaxLast = Chart1.AxisY.Max
            XMinLast = Chart1.AxisX.Min
            XMaxLast = Chart1.AxisX.Max

            setFile()
            ' Emptied first, so rows from the previous slice do not pile up with the new ones.
            XmlSchemaRamChlorOutput11.Clear()

            Chart1.ClearData(SoftwareFX.ChartFX.ClearDataFlag.Data)
            LoadOuput()
            setChartTitles()
            loadChartData()
            setSerKey()
        Catch
            MsgBox("Please check Model Output files for Errors", , " Not A Number Error")
        End Try
    End Sub
    Public Sub setFile()
        ' Picks the first checked button. If neither is checked, fileName keeps its previous
        ' value.
        Select Case True
            Case RadioButton1.Checked
                fileName = "REMChlor"
            Case RadioButton2.Checked
                fileName = "Risk"
        End Select
    End Sub
    ''' <summary>
    ''' Opens the chart with one series per ListBox2 entry and one point per ListBox4 entry. It then
    ''' walks the dataset rows in file order, so the first chart index cycles through the Y list and
    ''' the second advances once per full cycle. For example, with 3 Y values, rows 0, 1 and 2 fill
    ''' (0,0), (1,0) and (2,0), and row 3 goes to (0,1).
    ''' </summary>
    Public Sub loadChartData()
        Dim row As XMLSchemaRamChlorOutput1.OutputRow
        Dim ynum, xc As Integer
        Dim YNumSeries As Integer = ListBox2.Items.Count
        Dim XNumSeries As Integer = ListBox4.Items.Count
        Dim maxV As Double = 0.0#

        Chart1.OpenData(COD.Values, YNumSeries, XNumSeries)
        Chart1.OpenData(COD.XValues, YNumSeries, XNumSeries)
        ynum = 0
        xc = 0
        maxV = 0.0

        For Each row In XmlSchemaRamChlorOutput11.Tables(0).Rows
            ' maxV starts at 0, so if every value is negative the Y axis top stays 0.
            If row.Item(dataInt) > maxV Then
                maxV = CDbl(row.Item(dataInt))
            End If
            Chart1.Value(xc, ynum) = CDbl(row.Item(dataInt))
            ' Column 1 of each row supplies the X coordinate.
            Chart1.XValue(xc, ynum) = CDbl(row.Item(1))
            Chart1.Point(xc, ynum).Color = GridColor
            xc = xc + 1

            ' Wraps after the Y count, which assumes the file lists each Y value once per X
            ' position.
            If xc = ListBox2.Items.Count Then
                ynum = ynum + 1
                xc = 0
            End If
        Next
        Chart1.CloseData(COD.Values)
        Chart1.CloseData(COD.XValues)


        ' When CheckBox2 is unchecked, Y runs from 0 to the largest plotted value and X runs from
        ' 0 to the last X list entry, and these ranges are saved. When it is checked, the ranges
        ' captured in thRoutine are restored.
        If CheckBox2.Checked = False Then
            'Scaling to 0/Max                       
            Chart1.AxisY.Min = 0
            Chart1.AxisY.Max = maxV
            Chart1.AxisX.Min = 0
            Chart1.AxisX.Max = CDbl(ListBox4.Items(ListBox4.Items.Count - 1))
            MaxLast = maxV
            MinLast = 0.0#
            XMaxLast = CDbl(ListBox4.Items(ListBox4.Items.Count - 1))
            XMinLast = 0.0#
        Else
            Chart1.AxisY.Max = MaxLast
            Chart1.AxisY.Min = MinLast
            Chart1.AxisX.Max = XMaxLast
            Chart1.AxisX.Min = XMinLast
        End If


        Chart1.Series(0).Color = PColor
        Chart1.Series(0).AlternateColor = APColor
        Chart1.UserLegendBoxObj.AutoSize = True
        Chart1.UserLegendBox = True
        Chart1.UserLegendBoxObj.AutoContourLabels = True
    End Sub
    ''' <summary>
    ''' Parses variables.var, where each line is a tag (T, X, Y or Z), a comma and a value, into the
    ''' time, X, Y and Z lists. Reading stops at end of file or at the first empty line, and lines
    ''' with other tags are ignored.
    ''' </summary>
    Public Sub LoadTime()
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()

        Dim myStream As Stream = Nothing
        Dim myReader As StreamReader = Nothing
        Try
            fileName = projorg.actFlderPath & "variables.var"
            myStream = New FileStream(fileName, FileMode.Open, FileAccess.Read)
            myReader = New StreamReader(myStream)
            Dim newLine As String = myReader.ReadLine()
            Dim carray() As String

            Do Until newLine = Nothing And Trim(newLine) = ""
                carray = newLine.Split(","c)
                '--------- CHECK FOR ERROR  ---------------
                If Trim(carray(1)) = "NaN" Then
                    'NOT A NUMBER ERROR
                    MsgBox("Please Check Input Parameters - Run Model to Fix Output File Errors", , "Not A Number - Error")
                    Chart1.Visible = False
                    TabControl1.Visible = False
                    TabControl2.Visible = False
                    Panel1.Visible = False
                    Splitter1.Visible = False
                    myReader.Close()
                    myStream.Close()
                    Return
                End If

                Select Case carray(0)
                    Case "T"
                        ListBox1.Items.Add(carray(1))
                    Case "X"
                        ListBox4.Items.Add(carray(1))
                    Case "Y"
                        ListBox2.Items.Add(carray(1))
                    Case "Z"
                        ListBox3.Items.Add(carray(1))
                End Select
                newLine = myReader.ReadLine()
            Loop

            myReader.Close()
            myStream.Close()
            ' Set again just before the indexes below change, so those programmatic selections do
            ' not start a reload.
            list1 = True
            list2 = True

            Chart1.Visible = True
            TabControl1.Visible = True
            TabControl2.Visible = True
            Panel1.Visible = True
            Splitter1.Visible = True
            ListBox1.SelectedIndex = 0
            ' Preselects the first Y value that is zero or above, and leaves the selection unset
            ' if there is none.
            For i As Integer = 0 To ListBox2.Items.Count - 1
                Dim temp As String = CType(ListBox2.Items(i), String)
                If CDbl(temp) >= 0 Then
                    ListBox2.SelectedIndex = i
                    Exit For
                End If
            Next
            ListBox3.SelectedIndex = 0
        Catch ex As Exception
            Try
                myReader.Close()
                myStream.Close()
            Catch
            End Try
            MsgBox("Time Variable Error - " & ex.Message)
        End Try

        TabControl1.Visible = True
        Panel1.Visible = True
        Panel2.Visible = True
        Splitter1.Visible = True
        ' With a single Y value there is nothing to choose, so the list tab, panels and splitter
        ' are hidden.
        If ListBox2.Items.Count = 1 Then
            TabControl1.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            Splitter1.Visible = False

        End If
    End Sub
    Public Sub setChartTitles()
        ' RadioButton4 to RadioButton8 map in order to columns 4 to 8. RadioButton1 chooses
        ' concentration wording and RadioButton2 chooses risk wording.
        Select Case True
            Case RadioButton4.Checked
                dataInt = 4
                If RadioButton1.Checked = True Then
                    Chart1.Titles(0).Text = RadioButton4.Text & " Concentration"
                Else
                    Chart1.Titles(0).Text = RadioButton4.Text & " Cancer Risk Factor"
                End If

            Case RadioButton5.Checked
                dataInt = 5
                If RadioButton1.Checked = True Then
                    Chart1.Titles(0).Text = RadioButton5.Text & " Concentration"
                Else
                    Chart1.Titles(0).Text = RadioButton5.Text & " Cancer Risk Factor"
                End If
            Case RadioButton6.Checked
                dataInt = 6
                If RadioButton1.Checked = True Then
                    Chart1.Titles(0).Text = RadioButton6.Text & " Concentration"
                Else
                    Chart1.Titles(0).Text = RadioButton6.Text & " Cancer Risk Factor"
                End If
            Case RadioButton7.Checked
                dataInt = 7
                If RadioButton1.Checked = True Then
                    Chart1.Titles(0).Text = RadioButton7.Text & " Concentration"
                Else
                    Chart1.Titles(0).Text = RadioButton7.Text & " Cancer Risk Factor"
                End If
            Case RadioButton8.Checked
                dataInt = 8
                If RadioButton1.Checked = True Then
                    Chart1.Titles(0).Text = RadioButton8.Text & " Concentration"
                Else
                    Chart1.Titles(0).Text = RadioButton8.Text & " Cancer Risk Factor"
                End If
        End Select

        ' Columns 4 to 7 take the arrName labels and column 8 takes a total label. The subtitle
        ' shows the selected time and either the selected Z or a fixed 0.000.
        If RadioButton1.Checked = True Then
            Chart1.UserLegendBoxObj.Titles(0).Text = "Units = µg/L"
            XmlSchemaRamChlorOutput11.Tables(0).Columns(4).ColumnName = arrName(0)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(5).ColumnName = arrName(1)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(6).ColumnName = arrName(2)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(7).ColumnName = arrName(3)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(8).ColumnName = "Total Concentration"
            Chart1.Titles(1).Text = "Time = " + Trim(CStr(ListBox1.SelectedItem)) + " Years,  Z = " + Trim(CStr(ListBox3.SelectedItem)) + " Meters"
        Else
            Chart1.UserLegendBoxObj.Titles(0).Text = "Cancer Risk Factor"
            XmlSchemaRamChlorOutput11.Tables(0).Columns(4).ColumnName = arrName(0)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(5).ColumnName = arrName(1)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(6).ColumnName = arrName(2)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(7).ColumnName = arrName(3)
            XmlSchemaRamChlorOutput11.Tables(0).Columns(8).ColumnName = "Total Risk"
            Chart1.Titles(1).Text = "Time = " + Trim(CStr(ListBox1.SelectedItem)) + " Years,  Z = 0.000 Meters"
        End If
        Chart1.UserLegendBoxObj.Titles(0).Font = Chart1.Titles(1).Font
    End Sub
    ''' <summary>
    ''' Uses the Y list values as series keys and widens the right gap to make room for them. Any
    ''' chart error is swallowed.
    ''' </summary>
    Public Sub setSerKey()
        Dim i As Integer
        Try
            Chart1.RightGap = 70
            For i = 0 To ListBox2.Items.Count - 1
                Chart1.SerKey(i) = CType(ListBox2.Items(i), String)
            Next
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Reads fileName plus ".csv" and adds only the rows whose first field equals the selected
    ''' time. Concentration rows must also match the selected Z in field 3. Risk rows must have 0 in
    ''' field 3.
    ''' </summary>
    Public Sub LoadOuput()
        Dim myStream As Stream = Nothing
        Dim myReader As StreamReader = Nothing
        Dim temparray(0) As Object
        Dim TempArray2(8) As Object
        Try
            fileName = projorg.actFlderPath & fileName & ".csv"
            Dim newLine As String
            myStream = New FileStream(fileName, FileMode.Open, FileAccess.Read)
            myReader = New StreamReader(myStream)
            Dim carray() As String

            ' The first line is read and dropped.
            newLine = myReader.ReadLine()
            Dim DataRows As Object = 0

            Dim object9(8) As Object

            If RadioButton1.Checked = True Then
                Dim SkipLines As Long
                ' Skips whole time blocks of Z×Y×X lines. For example, with 2 Z, 3 Y and 4 X
                ' values and time index 2, SkipLines is 2×3×4×2−1 = 47, so the loop reads 48
                ' lines. At index 0 it is −1 and nothing is skipped.
                SkipLines = ListBox3.Items.Count * ListBox2.Items.Count * ListBox4.Items.Count * ListBox1.SelectedIndex - 1
                Dim kb As Object
                For kb = 0 To SkipLines
                    myReader.ReadLine()
                Next
                newLine = myReader.ReadLine()
            Else
                newLine = myReader.ReadLine()
            End If
            Dim boolHold As Boolean = False
            Do Until newLine = Nothing And Trim(newLine) = ""
                carray = newLine.Split(","c)
                If Trim(carray(0)) = Trim(CStr(ListBox1.SelectedItem)) Then
                    If RadioButton1.Checked = True Then
                        If CDbl(carray(3)) = CDbl(ListBox3.SelectedItem) Then
                            ' The split string fields are added directly as the row's values.
                            XmlSchemaRamChlorOutput11.Tables("Output").Rows.Add(carray)
                        End If
                    Else
                        If CDbl(carray(3)) = 0.0# Then
                            XmlSchemaRamChlorOutput11.Tables("Output").Rows.Add(carray)
                        End If
                    End If
                    boolHold = True
                Else
                    ' Once the matching time block has started, the first line with another time
                    ' ends the read, which assumes rows are grouped by time.
                    If boolHold Then
                        Exit Do
                    End If
                End If
                newLine = myReader.ReadLine()
            Loop
            myReader.Close()
            myStream.Close()
        Catch ex As Exception
            If myReader IsNot Nothing Then myReader.Close()
            If myStream IsNot Nothing Then myStream.Close()
            MsgBox("load ouput" & ex.Message)
        End Try
    End Sub
#End Region
#Region " Change Event Subs "
    ''' <summary>
    ''' Reloads only after the first, code-made selection has been skipped.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If list1 = False Then
            thRoutine()
        End If
        list1 = False
    End Sub
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        If list2 = False Then
            thRoutine()
        End If

        list2 = False
    End Sub
    ''' <summary>
    ''' Has no skip flag, so every index change, including the one set in LoadTime, reloads the
    ''' chart.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        thRoutine()
    End Sub
    ''' <summary>
    ''' Treats the gallery object as a surface to toggle cell borders, and uses dotted lines when
    ''' they are shown. A failed cast is silently ignored.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Try
            Dim GalleryObject As SoftwareFX.ChartFX.GalleryObj.Surface
            GalleryObject = CType(Chart1.GalleryObj, SoftwareFX.ChartFX.GalleryObj.Surface)

            If (CheckBox1.Checked = True) Then
                GalleryObject.ShowBorders = True
                Chart1.LineStyle = Drawing2D.DashStyle.Dot
            Else
                GalleryObject.ShowBorders = False
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If rButt = True Then
            rButt = False
        Else
            ' Reacts only when the button becomes checked, so the reload runs once per switch
            ' rather than again for the button being cleared.
            If RadioButton4.Checked = True Then

                thRoutine()

            End If
        End If
    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked = True Then
            thRoutine()
        End If
    End Sub
    Private Sub RadioButton6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If RadioButton6.Checked = True Then
            thRoutine()
        End If
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If RadioButton7.Checked = True Then
            thRoutine()
        End If
    End Sub
    Private Sub RadioButton8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        If RadioButton8.Checked = True Then
            thRoutine()
        End If
    End Sub
    ''' <summary>
    ''' GridColor paints every plotted point, so the chart is rebuilt to apply a newly chosen color.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim result As DialogResult = ColorDialog1.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then
            GridColor = ColorDialog1.Color
            Button2.BackColor = ColorDialog1.Color
            thRoutine()
        End If
    End Sub
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim result As DialogResult = ColorDialog2.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then
            ' Becomes the series color. APColor in the next handler becomes its alternate color.
            PColor = ColorDialog2.Color
            Button3.BackColor = ColorDialog2.Color
            thRoutine()
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim result As DialogResult = ColorDialog3.ShowDialog()
        If (result = Windows.Forms.DialogResult.OK) Then
            APColor = ColorDialog3.Color
            Button4.BackColor = ColorDialog3.Color
            thRoutine()
        End If
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Opens the chart's properties dialog on the X axis tab.
        Chart1.ShowPropertiesDialog(Chart1.AxisX, PropertiesTabs.Axis)
    End Sub
    ''' <summary>
    ''' Also fires when RadioButton1 is cleared by choosing the other file button, so this one
    ''' handler covers both choices. Concentration uses plain number labels and risk uses scientific
    ''' labels.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If rButt2 = True Then
            rButt2 = False
            Return
        End If

        If RadioButton1.Checked = True Then

            Chart1.AxisY.LabelsFormat.Format = SoftwareFX.ChartFX.AxisFormat.Number
            thRoutine()
        Else

            Chart1.AxisY.LabelsFormat.Format = SoftwareFX.ChartFX.AxisFormat.Scientific
            thRoutine()
        End If
    End Sub

#End Region
#End Region

End Class
