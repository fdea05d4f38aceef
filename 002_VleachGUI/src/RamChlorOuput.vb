' Reads model output from the project's active folder and plots it in three ChartFX charts, one
' per radio-button view, with a data grid bound to the same table. LoadTime reads variables.var to
' fill the time, X, Y and Z list boxes. Each later change of view or selection runs thRoutine,
' which picks the file base name, clears the typed dataset, renames its columns from the series
' names passed in, reads the rows for the selected time and binds the table. Selected indices are
' kept per view so switching views restores them, and the checked list box tracks which series are
' visible on the active chart.
Imports System.IO
Imports SoftwareFX.ChartFX

Public Class RamChlorOuput
    Inherits System.Windows.Forms.Form
    Public projorg As ProjectOrg

    Private fileName As String
    ''' <summary>
    ''' Makes the first setFile call keep whatever fileName already holds; later calls choose the
    ''' base name from the checked radio button.
    ''' </summary>
    Private flagFirst As Boolean = True
    Dim Firstflag As Boolean = True
    ''' <summary>
    ''' While True, the next selection change of ListBox1 (list1) or ListBox2 (list2) does not
    ''' reload data; LoadTime sets both to True, so its own initial selections do not trigger a
    ''' load.
    ''' </summary>
    Private list1 As Boolean = True
    Private list2 As Boolean = True
    ''' <summary>
    ''' Set while checkSeriesVisible syncs the check boxes, so CheckedListBox1_ItemCheck does not
    ''' change series visibility in return.
    ''' </summary>
    Private setCheck As Boolean = False
    ''' <summary>
    ''' Lets the 0.01 Y-axis minimum of Chart1 be applied only once.
    ''' </summary>
    Private test As Integer = 0
    ''' <summary>
    ''' Remembered time (yr), Y and Z list indices per view; suffix 1, 2 and 3 matches RadioButton1,
    ''' 2 and 3.
    ''' </summary>
    Private yrIDX1, yrIDX2, yrIDX3 As Integer
    Private yIDX1, yIDX2, yIDX3 As Integer
    Private zIDX1, zIDX2, zIDX3 As Integer

    Private Ytab, Ztab As TabPage
    ''' <summary>
    ''' Series names: they rename the data columns after the fixed leading columns and fill
    ''' CheckedListBox1.
    ''' </summary>
    Private arrName() As String

    Sub New(ByVal p As ProjectOrg, ByVal arr() As String)

        ' This call is required by the Windows Form Designer.
        projorg = p
        arrName = arr
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' LoadTime selects ListBox3 last, and that handler has no guard, so the first thRoutine, and
    ''' with it the filling of CheckedListBox1, happens inside LoadTime before the loop below runs.
    ''' </summary>
    Private Sub RamChlorOuput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fileName = "REMFuel"
        setCHart(Chart1)
        setCHart(Chart2)
        setCHart(Chart3)
        LoadTime()
        For i As Integer = 0 To arrName.Length - 1
            Try
                ' Odd series start hidden on Chart1 and Chart3: while the items are still checked,
                ' setDataChecked reads Checked and sets Visible to False. Exit Try only leaves the
                ' Try block, so the check-state step below still runs for every index.
                If i Mod 2 <> 0 Then
                    setDataChecked(Chart1, i)
                    setDataChecked(Chart3, i)
                    Exit Try
                End If
            Catch ex As Exception

            End Try
            ' Even items are checked and odd ones unchecked; unchecking raises ItemCheck, which
            ' hides that series on the active chart.
            If i Mod 2 = 0 Then
                CheckedListBox1.SetItemChecked(i, True)

            Else
                CheckedListBox1.SetItemChecked(i, False)
            End If


        Next


    End Sub

#Region "Chart Routines"
    ''' <summary>
    ''' Shared look for all three charts: menu and toolbar on, 10° view angles, forced printer
    ''' colours, line gallery.
    ''' </summary>
    Private Sub setCHart(ByVal cht As SoftwareFX.ChartFX.Chart)
        cht.MenuBar = True
        cht.ToolBar = True
        cht.AngleX = 10
        cht.AngleY = 10
        cht.Printer.ForceColors = True
        cht.MenuBarObj.RemoveAt(4, 1)
        ' Toolbar index 15 is removed before index 0, so the earlier removal does not shift the
        ' position of the later one.
        cht.ToolBarObj.RemoveAt(15, 1)
        cht.ToolBarObj.RemoveAt(0, 1)
        cht.Gallery = Gallery.Lines

    End Sub

    ''' <summary>
    ''' Sets titles and axes for the active view and renames the dataset columns to the series names
    ''' before rows are loaded. The RadioButton2 branch sets nothing.
    ''' </summary>
    Public Sub setChartAxis()
        If RadioButton1.Checked Then
            Chart1.AxisX.Title.Text = "Distance X (Meters)"
            Chart1.AxisY.Title.Text = "Concentration (µg/L)"
            Chart1.AxisX.Gridlines = True
            Chart1.AxisY.Gridlines = True
            Chart1.Titles(0).Text = "Concentration  vs. Distance at Time =" & Trim(ListBox1.SelectedItem) & " Years"
            Label2.Text = "Concentration  vs. Distance at Time =" & ListBox1.SelectedItem & " Years"
            ' The Y/Z subtitle is kept only when either position is non-zero: it is added when
            ' absent, and removing it when it is absent is ignored.
            If (CDbl(ListBox2.SelectedItem) <> 0 Or CDbl(ListBox3.SelectedItem) <> 0) Then
                If Chart1.Titles.Count < 2 Then Chart1.Titles.AddRange(New TitleDockable() {New TitleDockable})
                Chart1.Titles(1).Text = "Y Direction = " & Trim(ListBox2.SelectedItem) & " Meters ; Z Direction = " & Trim(ListBox3.SelectedItem) & " Meters"
            Else
                Try
                    Chart1.Titles.RemoveAt(1)
                Catch
                End Try
            End If
            For i As Integer = 0 To arrName.Length - 1
                ' Table 0 holds four leading columns before the series; with three names, columns
                ' 4, 5 and 6 are renamed.
                XmlSchemaRamChlorOutput11.Tables(0).Columns(i + 4).ColumnName = arrName(i)
            Next
            Try
                For i As Integer = arrName.Length + 4 To XmlSchemaRamChlorOutput11.Tables(0).Columns.Count
                Next
            Catch ex As Exception
            End Try
        ElseIf RadioButton2.Checked Then

        Else 'RadioButton3.checked
            Chart3.AxisX.Title.Text = "Distance X (Meters)"
            Chart3.AxisY.Title.Text = "Mass Discharge (Kg/yr)"
            Chart3.AxisX.Gridlines = True
            Chart3.AxisY.Gridlines = True
            Chart3.Titles(0).Text = "Mass Discharge  vs. Distance at Time =" & ListBox1.SelectedItem & " Years"

            For i As Integer = 0 To arrName.Length - 1
                ' Table 1 holds two leading columns, so the series names start at column 2.
                XmlSchemaRamChlorOutput11.Tables(1).Columns(i + 2).ColumnName = arrName(i)

            Next
        End If
        ' Adds the names, all checked, only while the list holds fewer items than there are names,
        ' so repeated calls do not add duplicates.
        If CheckedListBox1.Items.Count < arrName.Length Then
            For i As Integer = 0 To arrName.Length - 1
                CheckedListBox1.Items.Add(arrName(i), True)
            Next


        End If

    End Sub

    ''' <summary>
    ''' Order matters: the file name must be set before LoadOuput opens it, the dataset cleared so
    ''' rows do not pile up across reloads, and columns renamed before rows are added. Any exception
    ''' in these steps ends in the single message box below.
    ''' </summary>
    Public Sub thRoutine()
        Try
            setFile()
            XmlSchemaRamChlorOutput11.Clear()
            setChartAxis()
            LoadOuput()
            If RadioButton3.Checked Then
                ' Column 0 is ignored and column 1 supplies the X values; the following columns
                ' are plotted as series.
                Chart3.DataType(0) = DataType.NotUsed
                Chart3.DataType(1) = DataType.XValue
                Chart3.DataType(2) = DataType.Value
                Chart3.DataType(3) = DataType.Value
                For i As Integer = 0 To arrName.Length - 1
                    Chart3.DataType(i + 4) = DataType.Value
                Next
                Try
                    ' Removes the column just past the last series until RemoveAt throws because
                    ' none is left; the Catch ends the loop. With 3 names, table 1 keeps columns 0
                    ' to 4.
                    Do While True
                        XmlSchemaRamChlorOutput11.Tables(1).Columns.RemoveAt(arrName.Length + 2)
                    Loop
                Catch
                End Try
                Chart3.DataSource = XmlSchemaRamChlorOutput11.Tables(1)
                DataGrid4.DataSource = XmlSchemaRamChlorOutput11.Tables(1)
                ' Fewer than two rows give no line to draw, so the table is emptied and the chart
                ' is left without points.
                If XmlSchemaRamChlorOutput11.Tables(1).Rows.Count < 2 Then
                    'if rowcount<2 no need to plot'
                    XmlSchemaRamChlorOutput11.Tables(1).Clear()
                    Exit Sub
                End If

            ElseIf RadioButton1.Checked Then
                Chart1.DataType(0) = DataType.NotUsed
                Chart1.DataType(1) = DataType.XValue
                ' Columns 2 and 3 hold the Y and Z positions already used to filter rows, so they
                ' are not plotted.
                Chart1.DataType(2) = DataType.NotUsed
                Chart1.DataType(3) = DataType.NotUsed
                For i As Integer = 0 To arrName.Length - 1
                    Chart1.DataType(i + 4) = DataType.Value
                Next
                Try
                    Do While True
                        ' Same removal as for table 1, but past the four leading columns: with 3
                        ' names, columns 0 to 6 are kept.
                        XmlSchemaRamChlorOutput11.Tables(0).Columns.RemoveAt(arrName.Length + 4)
                    Loop
                Catch
                End Try
                Chart1.DataSource = XmlSchemaRamChlorOutput11.Tables(0)
                DataGrid4.DataSource = XmlSchemaRamChlorOutput11.Tables(0)
                If XmlSchemaRamChlorOutput11.Tables(0).Rows.Count < 2 Then
                    'if rowcount<2 no need to plot'
                    XmlSchemaRamChlorOutput11.Tables(0).Clear()
                    Exit Sub
                End If
                If test = 0 Then
                    Chart1.AxisY.Min = 0.01
                    test = 1
                End If
            End If
        Catch ex As Exception
            MsgBox("Please check Model Output files for Errors", MsgBoxStyle.OKOnly, " Not A Number Error")
        End Try
    End Sub

#End Region

#Region "Read and Load Routines"
    ''' <summary>
    ''' Fills the list boxes from variables.var, whose lines hold a key and a value separated by a
    ''' comma; keys T, X, Y and Z go to ListBox1, ListBox4, ListBox2 and ListBox3, and other keys
    ''' are ignored.
    ''' </summary>
    Public Sub LoadTime()
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
        ListBox3.Items.Clear()
        ListBox4.Items.Clear()
        Dim fResults As Stream
        Dim rResults As StreamReader
        Try
            ' Open File for reading
            fileName = projorg.actFlderPath & "variables.var"
            fResults = New FileStream(fileName, FileMode.Open, FileAccess.Read)
            rResults = New StreamReader(fResults)
            Dim key, newLine, carray() As String
            newLine = rResults.ReadLine
            ' Stops at end of file, when ReadLine returns Nothing, and also at an empty line,
            ' because VB compares an empty string as equal to Nothing.
            While Not newLine = Nothing Or Not Trim(newLine) = ""
                carray = newLine.Split(",")
                ' A NaN value hides the chart area and stops, leaving the list boxes with what was
                ' read so far.
                If Trim(carray(1)) = "NaN" Then
                    MsgBox("Please Check Input Parameters - Run Model to Fix Output File Errors", MsgBoxStyle.OKOnly, "Not A Number - Error")
                    Chart1.Visible = False
                    TabControl1.Visible = False
                    TabControl2.Visible = False
                    Panel3.Visible = False
                    Splitter1.Visible = False
                    Splitter2.Visible = False
                    rResults.Close()
                    fResults.Close()
                    Exit Sub
                End If
                key = carray(0)
                Select Case key
                    Case "T"
                        ListBox1.Items.Add(carray(1))
                    Case "X"
                        ListBox4.Items.Add(carray(1))
                    Case "Y"
                        ListBox2.Items.Add(carray(1))
                    Case "Z"
                        ListBox3.Items.Add(carray(1))
                End Select
                newLine = rResults.ReadLine
            End While
            rResults.Close()
            fResults.Close()
            ' Set initial values
            list1 = True
            list2 = True
            Chart1.Visible = True
            TabControl1.Visible = True
            TabControl2.Visible = True
            Panel3.Visible = True
            Splitter1.Visible = True
            Splitter2.Visible = True
            ' Throws if no T line was read; the Catch below then reports a time variable error.
            ListBox1.SelectedIndex = 0
            Dim curStr As String
            ' Selects the first Y value that is zero or greater and stores that index for all
            ' three views; a value CDbl cannot convert throws into the Catch.
            For i As Integer = 0 To ListBox2.Items.Count - 1
                curStr = ListBox2.Items.Item(i)
                If CDbl(curStr) >= 0 Then
                    ListBox2.SelectedIndex = i
                    yIDX1 = i
                    yIDX2 = i
                    yIDX3 = i
                    Exit For
                End If
            Next

            ' Selecting Z runs the unguarded ListBox3 handler, which performs the first load.
            ListBox3.SelectedIndex = 0

        Catch ex As Exception
            Try
                rResults.Close()
                fResults.Close()
            Catch

            End Try
            MsgBox("Time Variable Error - " & ex.Message)

        End Try

    End Sub

#Region "Read Routines"

    ''' <summary>
    ''' Adds the rows of the current file that match the selected time to the typed dataset, table
    ''' Output for the first view and Output1 for the third.
    ''' </summary>
    Public Sub LoadOuput()
        Dim fResults As Stream
        Dim rResults As StreamReader
        Try
            fileName = projorg.actFlderPath & fileName & ".csv"
            ' Open File for reading
            fResults = New FileStream(fileName, FileMode.Open, FileAccess.Read)
            rResults = New StreamReader(fResults)

            Dim newLine As String
            ' The first line is always dropped; for the third view nothing more is read, so the
            ' loop starts on this line.
            newLine = rResults.ReadLine 'skip it time
            If RadioButton3.Checked = False Then
                If RadioButton1.Checked Then
                    ' The first view skips whole blocks of earlier times: each time has Z × Y × X
                    ' rows. With 2 Z, 3 Y and 10 X values and time index 2, 2 × 3 × 10 × 2 = 120
                    ' lines are skipped.
                    For i As Object = 0 To (ListBox3.Items.Count * ListBox2.Items.Count * ListBox4.Items.Count * ListBox1.SelectedIndex) - 1
                        rResults.ReadLine() ' jump data not used
                    Next
                    newLine = rResults.ReadLine
                Else
                    newLine = rResults.ReadLine
                End If
            End If

            Dim flag As Boolean = False
            While Not newLine = Nothing Or Not Trim(newLine) = ""
                Dim MRV() As String
                ' The last character of the line is dropped before splitting, so a line ending in
                ' a comma yields no empty trailing field.
                Dim kl As String = newLine.Remove(newLine.Length - 1, 1)
                MRV = kl.Split(",")
                ' Column 0 holds the time. Rows for one time are taken to be contiguous: once a
                ' matching row has been seen, the first row with another time ends the read.
                If Trim(MRV(0)) = Trim(ListBox1.SelectedItem) Then
                    If RadioButton3.Checked Then
                        Dim indx As Integer = 0
                        For Each itm In MRV
                            If Trim(itm) = "NaN" Then
                                MsgBox("Data Output Values have 'NaN'- Not a Number. Please check input parameters and run the model again.", MsgBoxStyle.OKOnly, "Input Paramter Error")
                                rResults.Close()
                                fResults.Close()
                                Exit Sub
                            End If
                            ' Values without an E get one inserted four characters before the end,
                            ' e.g. "1.234-005" becomes "1.234E-005"; the first two columns are
                            ' left as they are.
                            If Trim(itm).LastIndexOf("E") < 0 And indx >= 2 Then
                                itm = itm.Insert(itm.Length - 4, "E")
                                MRV(indx) = itm
                            End If
                            indx += 1
                        Next

                        XmlSchemaRamChlorOutput11.Tables("Output1").Rows.Add(MRV)
                    ElseIf RadioButton1.Checked Then

                        ' The first view keeps only rows whose Y (column 2) and Z (column 3) equal
                        ' the selected positions, compared as numbers so "5" and "5.0" match.
                        If (CDbl(MRV(2)) = CDbl(ListBox2.SelectedItem)) And CDbl(MRV(3)) = CDbl(ListBox3.SelectedItem) Then
                            Dim indx As Integer = 0
                            For Each itm In MRV
                                If Trim(itm) = "NaN" Then
                                    MsgBox("Error Data Output Values: 'NaN' - Not a Number. Please check input parameters and run the model again.", MsgBoxStyle.OKOnly, "Input Paramter Error")
                                    rResults.Close()
                                    fResults.Close()
                                    Exit Sub
                                End If
                                ' Same exponent repair as above, but from column 4, after time, X,
                                ' Y and Z.
                                If Trim(itm).LastIndexOf("E") < 0 And indx >= 4 Then
                                    itm = itm.Insert(itm.Length - 4, "E")
                                    MRV(indx) = itm
                                End If
                                indx += 1
                            Next

                            XmlSchemaRamChlorOutput11.Tables("Output").Rows.Add(MRV)

                        End If
                    End If
                    flag = True
                Else 'done with time, flag=true from earlier
                    If flag Then Exit While 'Done with data

                End If
                newLine = rResults.ReadLine
            End While
            rResults.Close()
            fResults.Close()
        Catch ex As Exception
            ' Both are still Nothing if the file could not be opened.
            If rResults IsNot Nothing Then rResults.Close()
            If fResults IsNot Nothing Then fResults.Close()
            MsgBox("load ouput - " & ex.Message)
        End Try
    End Sub
#End Region

#End Region


    ''' <summary>
    ''' Maps the view to the file base name: REMFuel, Risk or Discharge. It must run before each
    ''' LoadOuput, since that method replaces fileName with the full path.
    ''' </summary>
    Public Sub setFile()

        If flagFirst Then
            flagFirst = False
        Else
            If RadioButton1.Checked Then
                fileName = "REMFuel"
            ElseIf RadioButton2.Checked Then
                fileName = "Risk"
            Else
                fileName = "Discharge"
            End If
        End If
    End Sub
#Region "Check series Routines"
    ''' <summary>
    ''' Sets each check box to the visibility of the matching series on the given chart. It returns
    ''' early if the list is not yet filled, and errors from a missing series are ignored.
    ''' </summary>
    Public Sub checkSeriesVisible(ByRef cht As SoftwareFX.ChartFX.Chart)
        If CheckedListBox1.Items.Count < arrName.Length Then Exit Sub
        setCheck = True
        Try
            For i As Integer = 0 To arrName.Length - 1
                CheckedListBox1.SetItemChecked(i, cht.Series(i).Visible)
            Next
        Catch ex As Exception

        End Try
        setCheck = False
    End Sub
#End Region

    ''' <summary>
    ''' Shows only Chart2 and restores this view's Y, Z and time indices. Setting an index to its
    ''' current value raises no change event, so thRoutine is called directly when the time is
    ''' already the remembered one. Changing the Y or Z index can itself raise a reload through its
    ''' own handler.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            Chart2.Visible = True
            Chart1.Visible = False
            Chart3.Visible = False
            checkSeriesVisible(Chart2)
            setFile()
            If Not (list1) Then
                ListBox2.SelectedIndex = yIDX2
                ListBox3.SelectedIndex = zIDX2
                If ListBox1.SelectedIndex = yrIDX2 Then
                    thRoutine()
                Else
                    ListBox1.SelectedIndex = yrIDX2
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same switching as for RadioButton2, using Chart3 and the third set of remembered indices.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked Then
            Chart2.Visible = False
            Chart1.Visible = False
            Chart3.Visible = True
            checkSeriesVisible(Chart3)
            setFile()
            If Not (list1) Then
                ListBox2.SelectedIndex = yIDX3
                ListBox3.SelectedIndex = zIDX3
                If ListBox1.SelectedIndex = yrIDX3 Then
                    thRoutine()
                Else
                    ListBox1.SelectedIndex = yrIDX3
                End If

            End If
        End If

    End Sub

    ''' <summary>
    ''' Same switching as for RadioButton2, using Chart1 and the first set of remembered indices.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            Chart2.Visible = False
            Chart1.Visible = True
            Chart3.Visible = False
            checkSeriesVisible(Chart1)
            setFile()

            If Not (list1) Then
                ListBox2.SelectedIndex = yIDX1
                ListBox3.SelectedIndex = zIDX1
                If ListBox1.SelectedIndex = yrIDX1 Then
                    thRoutine()
                Else
                    ListBox1.SelectedIndex = yrIDX1
                End If
            End If
        End If
    End Sub



    ''' <summary>
    ''' After the first change following LoadTime, each time change reloads the data and records the
    ''' index for the active view.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        If Not (list1) Then
            thRoutine()
            If RadioButton1.Checked Then
                yrIDX1 = ListBox1.SelectedIndex
            ElseIf RadioButton2.Checked Then
                yrIDX2 = ListBox1.SelectedIndex
            ElseIf RadioButton3.Checked Then
                yrIDX3 = ListBox1.SelectedIndex
            End If
        End If
        list1 = False
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        If Not (list2) Then
            thRoutine()
            If RadioButton1.Checked Then
                yIDX1 = ListBox2.SelectedIndex
            ElseIf RadioButton2.Checked Then
                yIDX2 = ListBox2.SelectedIndex
            ElseIf RadioButton3.Checked Then
                yIDX3 = ListBox2.SelectedIndex
            End If
        End If
        list2 = False
    End Sub

    ''' <summary>
    ''' No guard flag here, unlike ListBox1 and ListBox2: every Z change, including the one made in
    ''' LoadTime, reloads the data.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        thRoutine()
        If RadioButton1.Checked Then
            zIDX1 = ListBox3.SelectedIndex
        ElseIf RadioButton2.Checked Then
            zIDX2 = ListBox3.SelectedIndex
        ElseIf RadioButton3.Checked Then
            zIDX3 = ListBox3.SelectedIndex
        End If
    End Sub
#Region "Check Boxes Selected Series Visible true/false"

    ''' <summary>
    ''' Called from ItemCheck, which WinForms raises before the check state changes, so the state
    ''' read here is the old one: an item becoming checked reads Unchecked and its series is made
    ''' visible.
    ''' </summary>
    Private Sub setDataChecked(ByVal cht As SoftwareFX.ChartFX.Chart, ByVal itm As Integer)
        If CheckedListBox1.GetItemCheckState(itm) = CheckState.Unchecked Then
            cht.Series(itm).Visible = True
        Else
            cht.Series(itm).Visible = False
        End If
    End Sub

    Private Sub CheckedListBox1_ItemCheck(ByVal sender As System.Object, _
              ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles CheckedListBox1.ItemCheck
        ' Skipped while checkSeriesVisible is copying series visibility into the list.
        If setCheck Then Exit Sub
        Try
            If RadioButton1.Checked Then
                setDataChecked(Chart1, e.Index)
            ElseIf RadioButton2.Checked Then
                setDataChecked(Chart2, e.Index)
            ElseIf RadioButton3.Checked Then

                setDataChecked(Chart3, e.Index)

            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only Chart1's printer setting follows this box; Chart2 and Chart3 keep the value set in
    ''' setCHart.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            Chart1.Printer.ForceColors = True
        Else
            Chart1.Printer.ForceColors = False
        End If
    End Sub

   Private Sub CheckedListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckedListBox1.SelectedIndexChanged

    End Sub
#End Region


End Class
