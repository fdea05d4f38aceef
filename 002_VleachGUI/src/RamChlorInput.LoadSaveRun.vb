' Backs the model's input form: it loads a project's input dataset from XML, lists its compounds
' in ListBox1, and mirrors the selected compound's eighteen rate constants (families P and D,
' zones 1–3, periods 1–3) in text boxes whose edits are written back to the RateConst table.
' Saving writes the dataset to the project path. Running validates the inputs, writes an .inp
' file, writes a batch file that pipes that file through the model executable, and waits for it to
' finish. LoadOuput parses a results file into output tables. The shared senders flag makes the
' first close of the form hand off to the main window.
Option Strict Off
Option Explicit On 
Partial Public Class RamChlorInput
    Inherits System.Windows.Forms.Form

    Private Sub RamChlorInput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        saveflag = False
        cancelFlag = False
        senders = "Me"
        ' Element 0 of each array is set to -9999 on every load, before the project data is read.
        initConc(0) = -9999
        initMass(0) = -9999
        initRF(0) = -9999
        ' readXMLdata rethrows any open or read failure, and this handler does not catch it.
        Call readXMLdata(projOrg.actRetrievePath, XmlSchemaRemFuelINIT2)
        mdiForm.MenuItem21.Enabled = False
        mdiForm.MenuItem3.Enabled = False
        mdiForm.MenuItem19.Enabled = True
        ' Sorting the default view orders the compounds by ID for views bound to it, without
        ' reordering the table's rows.
        XmlSchemaRemFuelINIT2.Tables("Compound").DefaultView.Sort = "ID ASC"
        XsdSchemaREMFuelRef1.ReadXml(Application.StartupPath & "\SystemFiles\refTables.xml")
        XsdSchemaREMFuelRef1.Tables("TYPE").DefaultView.Sort = "OrderSort ASC"
        ' DisplayMember and ValueMember are set before DataSource, so SelectedValue gives the
        ' compound ID that setRateConstant and the TextChanged handlers use.
        ListBox1.DisplayMember = "Name"
        ListBox1.ValueMember = "ID"
        ListBox1.DataSource = CompoundBindingSource1
        Try
            ' Selecting index 0 raises SelectedIndexChanged, which fills the rate boxes for the
            ' first compound. With no compounds the assignment throws, and the empty Catch ignores
            ' it.
            ListBox1.SelectedIndex = 0
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        Try
            ' With Option Strict Off, SelectedValue is converted to Integer implicitly. Any
            ' failure here, including a missing Ireact column, is swallowed.
            Call setRateConstant(ListBox1.SelectedValue)
            Dim row As DataRowView = ListBox1.SelectedItem
            ' An Ireact value other than 0, 1 or 2 leaves the radio buttons as they were.
            If row("Ireact") = 0 Then
                RB0.Checked = True
            ElseIf row("Ireact") = 1 Then
                RB1.Checked = True
            ElseIf row("Ireact") = 2 Then
                RB2.Checked = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Scans every RateConst row and copies the matching compound's values into the box named TB +
    ''' family digit (P=1, D=2) + zone + period. For example, Family "D", Zone 2, TimePeriod 3 goes
    ''' to TB223. Rows for other compounds, other families or zones and periods outside 1–3 are
    ''' skipped, and a box with no matching row keeps its previous text. Each assignment raises that
    ''' box's TextChanged, which writes the same value back through updateRate and so leaves the row
    ''' unchanged.
    ''' </summary>
    Sub setRateConstant(ByVal ID As Integer)

        For Each pinRow As XMLSchemaRemFuelINIT.RateConstRow In XmlSchemaRemFuelINIT2.Tables("RateConst").Rows
            If pinRow.Component = ID Then
                If pinRow.Family = "P" Then
                    If pinRow.Zone = 1 And pinRow.TimePeriod = 1 Then
                        TB111.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 1 And pinRow.TimePeriod = 2 Then
                        TB112.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 1 And pinRow.TimePeriod = 3 Then
                        TB113.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 2 And pinRow.TimePeriod = 1 Then
                        TB121.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 2 And pinRow.TimePeriod = 2 Then
                        TB122.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 2 And pinRow.TimePeriod = 3 Then
                        TB123.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 3 And pinRow.TimePeriod = 1 Then
                        TB131.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 3 And pinRow.TimePeriod = 2 Then
                        TB132.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 3 And pinRow.TimePeriod = 3 Then
                        TB133.Text = pinRow.RateConstant

                    End If
                ElseIf pinRow.Family = "D" Then
                    If pinRow.Zone = 1 And pinRow.TimePeriod = 1 Then
                        TB211.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 1 And pinRow.TimePeriod = 2 Then
                        TB212.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 1 And pinRow.TimePeriod = 3 Then
                        TB213.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 2 And pinRow.TimePeriod = 1 Then
                        TB221.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 2 And pinRow.TimePeriod = 2 Then
                        TB222.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 2 And pinRow.TimePeriod = 3 Then
                        TB223.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 3 And pinRow.TimePeriod = 1 Then
                        TB231.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 3 And pinRow.TimePeriod = 2 Then
                        TB232.Text = pinRow.RateConstant
                    ElseIf pinRow.Zone = 3 And pinRow.TimePeriod = 3 Then
                        TB233.Text = pinRow.RateConstant

                    End If
                End If
            End If
        Next

    End Sub
    Sub readXMLdata(ByVal filename As String, ByVal d As DataSet)

        Dim fs As IO.Stream = Nothing
        Try
            fs = New IO.FileStream(filename, IO.FileMode.Open, IO.FileAccess.Read)
            ' Clear runs only after the file opens, so a missing file leaves the dataset as it
            ' was. A failure to open or read is handed on to the caller, which shows it.
            d.Clear()
            d.ReadXml(fs)
            fs.Close()
        Catch ex As Exception
            ' The stream is closed before the bare Throw, which rethrows the original exception to
            ' the caller.
            If fs IsNot Nothing Then fs.Close()
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Reads risk.out from the project folder into two tables. A line whose text before the first
    ''' "=" is "variables" starts a time block, and later data lines are stored with that block's
    ''' time.
    ''' </summary>
    Sub LoadOuput()
        Dim Line() As String
        Dim IonS As String
        Dim row(0) As Object
        Dim recarray(8)
        Dim ReachString As String = projOrg.actFlderPath & "risk.out"
        Dim R As IO.Stream = New IO.FileStream(ReachString, IO.FileMode.Open, IO.FileAccess.Read)
        Dim ReachReader As New IO.StreamReader(R)
        Dim newLine As String = ReachReader.ReadLine
        ' Both comparisons treat Nothing as an empty string, so the loop stops at end of file or
        ' at the first completely empty line. A line holding only spaces does not stop it.
        Do Until newLine = Nothing And Trim(newLine) = ""
            Try
                Line = newLine.Split("=")
                If Trim(Line(0)) = "variables" Then
                    newLine = ReachReader.ReadLine
                    ' The time is read from characters 9 to 28 of the line after the marker. It is
                    ' kept in row(0) so that the data lines that follow can reuse it.
                    row(0) = CDbl(newLine.Substring(9, 20))
                    XmlSchemaRamChlorOutput11.Tables("OutTime").Rows.Add(row)
                Else
                    Try
                        ' Splitting on single spaces yields empty tokens for runs of spaces, and
                        ' the Trim test below skips them. Non-empty tokens fill recarray(1)
                        ' onward, after the time in recarray(0).
                        Dim mystring() As String = newLine.Split(" ")
                        Dim column = 1
                        recarray(0) = row(0)
                        For Each IonS In mystring
                            If Trim(IonS).Length > 0 Then
                                recarray(column) = IonS
                                column = column + 1
                            End If
                        Next IonS
                        ' Tokens are added as strings, and Rows.Add converts them to the column
                        ' types. More than eight tokens overflows recarray, and that error is
                        ' caught and shown below.
                        XmlSchemaRamChlorOutput11.Tables("Output").Rows.Add(recarray)
                    Catch ex As Exception
                        MsgBox(ex.Message, MsgBoxStyle.OkOnly, "File Load Error")
                    End Try
                End If
                newLine = ReachReader.ReadLine
            Catch IOex As Exception
                MsgBox(IOex.Message)
            End Try

        Loop
        ' An error opening the file is not caught in this method and goes to the caller.
        ReachReader.Close()
        R.Close()

    End Sub
    Function SplitForDB(ByVal Time As Double, ByVal FileLine As String) As Array
        'Splits each output string into an array of doubles
        'separates each output file line into discrete values, including values
        'that had originally been grouped together, (i.e., exp and value)
        'It changes each element to a double, and places in the array
        Try
            ' Slot 0 holds the time, so at most eight values fit. For example, Time 2.5 and line "
            ' 1.0  3E-2" give {2.5, 1.0, 0.03}, with the remaining six slots left Nothing.
            Dim var(8)
            Dim item As String
            Dim y As String
            y = Trim(FileLine)
            Dim mystring() As String = y.Split(" ")
            Dim column = 1

            var(0) = Time

            For Each item In mystring
                If item.Length > 0 Then
                    var(column) = CDbl(item)
                    column = column + 1
                End If
            Next item

            ' If a token is not numeric or a ninth value appears, the message is shown and the
            ' function returns Nothing, because this assignment is never reached.
            SplitForDB = var
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "File Load Error")
        End Try


    End Function

    Public Sub MakeINPFile()
        Dim inptr As New RemFuelInputFile
        ' The path is built the same way as the .inp path that createBAT redirects into the
        ' executable, so the two must stay in step.
        inptr.WriteInp(XmlSchemaRemFuelINIT2, projOrg.actFlderPath & projOrg.actName & ".inp")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call saveParameters()
    End Sub
    Sub saveParameters()
        ' Moving focus off the edited control makes its binding push the typed text into the
        ' dataset. EndCurrentEdit then commits the pending row edit, so the last change is not
        ' lost from the file.
        PictureBox1.Select()
        Me.BindingContext(XmlSchemaRemFuelINIT2).EndCurrentEdit()
        Dim path As String = projOrg.actPath
        ' FileMode.Create overwrites the project file at actPath.
        Dim fs As IO.Stream = New IO.FileStream(path, IO.FileMode.Create, IO.FileAccess.Write)
        XmlSchemaRemFuelINIT2.WriteXml(fs)
        fs.Close()

    End Sub
    Sub RunRamChlor()
        PictureBox1.Select()
        ' Commits pending edits in the same way as saveParameters, so the .inp file reflects what
        ' is on screen.
        Me.BindingContext(XmlSchemaRemFuelINIT2).EndCurrentEdit()
        mdiForm.CloseGraphicOut()
        ' Stops before any file is written when validation fails; CheckErrors has already shown
        ' the messages.
        If CheckErrors() Then Exit Sub
        Call MakeINPFile()
        Call createBAT()
        Call RamChlorSTART()
        ' Refreshes the main window's file list so that the newly written files appear.
        mdiForm.FileListBox1.Refresh()

    End Sub
    Private Function CheckErrors() As Boolean
        Dim Compound As XMLSchemaRemFuelINIT.CompoundRow
        Dim tMsg As String = ""
        Dim msgCount As Integer = 0
        Dim ErrFlag As Boolean = False
        ' Only the first REMFuel row is checked, and a table without rows throws here.
        With CType(XmlSchemaRemFuelINIT2.Tables("REMFuel"),  _
             XMLSchemaRemFuelINIT.REMFuelDataTable)
            Dim [REM] As XMLSchemaRemFuelINIT.REMFuelRow
            [REM] = CType(.Rows(0), XMLSchemaRemFuelINIT.REMFuelRow)
            ' Equal start and end times pass this check, while the next two checks reject equal
            ' values. For example, t1 = t2 = 5 is accepted, but tPlume1 = tPlume2 = 5 is an error.
            If [REM].t1 > [REM].t2 Then
                tMsg = tMsg & ControlChars.Cr & " Remediation Start Time (T1) must be smaller than " & "Remediation End Time (T2)" & ControlChars.Cr
                msgCount = msgCount + 1
                ErrFlag = True
            End If
            If [REM].tPlume1 >= [REM].tPlume2 Then
                tMsg = tMsg & ControlChars.Cr & " Time Period 1 must be smaller than Time Period 2" & ControlChars.Cr
                ErrFlag = True
                msgCount = msgCount + 1
            End If
            If [REM].distZoneX1 >= [REM].DistZoneX2 Then
                tMsg = tMsg & ControlChars.Cr & " Distance X1 must be smaller than Distance X2" & ControlChars.Cr
                ErrFlag = True
                msgCount = msgCount + 1
            End If
        End With

        With CType(XmlSchemaRemFuelINIT2.Tables("Compound"),  _
             XMLSchemaRemFuelINIT.CompoundDataTable)
            ' Each compound can add up to three errors, and every failure increases msgCount.
            For Each Compound In .Rows
                If Compound.czero <= 0 Then
                    tMsg = tMsg & ControlChars.Cr & "Component " & Compound.Name & " - Initial Concentration " & "must be greater than zero" & ControlChars.Cr
                    msgCount = msgCount + 1
                    ErrFlag = True
                End If
                If Compound.tzeromass <= 0 Then
                    tMsg = tMsg & ControlChars.Cr & "Component " & Compound.Name & " - Initial Mass " & "must be greater than zero" & ControlChars.Cr
                    msgCount = msgCount + 1
                    ErrFlag = True
                End If
                If Compound.retard <= 0 Then
                    tMsg = tMsg & ControlChars.Cr & "Component " & Compound.Name & " - Retardation Factor " & "must be greater than zero" & ControlChars.Cr
                    msgCount = msgCount + 1
                    ErrFlag = True
                End If
            Next
        End With

        If ErrFlag = True Then
            ' The header counts every failed check, for example "2 Input Parameter Error(s)".
            ' ControlChars.Cr breaks lines in the message box.
            tMsg = msgCount & " Input Parameter Error(s)" & ControlChars.Cr & "----------------------------------" & ControlChars.Cr & tMsg
            MsgBox(tMsg, MsgBoxStyle.Critical, "Source Zone Input Parameters")
        End If
        ' Returns True when any check failed; RunRamChlor then stops before writing files.
        CheckErrors = ErrFlag
    End Function
    Sub createBAT()
        ' q holds one double-quote character, so every path in the batch line is quoted and
        ' survives spaces when cmd parses it.
        Dim q As String = """"
        Dim Line As String = q & Application.StartupPath & "\SystemFiles\REMFuel_FTRN.exe" & q
        ' The executable reads the .inp file as standard input and writes standard output to the
        ' .out file. With folder C:\P\ and name run, the line becomes
        ' "…\REMFuel_FTRN.exe"<"C:\P\run.inp">"C:\P\run.out".
        Line = Line & "<" & q & projOrg.actFlderPath & projOrg.actName & ".inp" & q & ">" & q & projOrg.actFlderPath & projOrg.actName & ".out" & q
        ' FileMode.Create replaces any batch file left from an earlier run.
        Dim str As System.IO.FileStream = New System.IO.FileStream(projOrg.actFlderPath & "\" & projOrg.actName & ".BAT", IO.FileMode.Create)
        Dim strwr As System.IO.StreamWriter = New System.IO.StreamWriter(str)
        strwr.WriteLine("@echo off")
        strwr.WriteLine("echo REMFuel Is Running..............")
        strwr.WriteLine(Line)
        strwr.Close()
        str.Close()

    End Sub
    Sub RamChlorSTART()
        ' Changes the current directory to the project folder; the cmd process started below
        ' inherits it.
        ChDir(projOrg.actFlderPath)
        Dim myProcess As New Process()
        Dim file As String
        myProcess.EnableRaisingEvents = True
        file = projOrg.actFlderPath & "\" & projOrg.actName & ".BAT"
        ' WaitForExit blocks the UI thread until the batch ends. The completion message follows
        ' whatever the exit code was.
        Process.Start("cmd", "/c " & ControlChars.Quote & file & ControlChars.Quote).WaitForExit()
        MsgBox("REMFuel Model Simulation has completed", MsgBoxStyle.OkOnly, "REMChlor Model")

    End Sub
    Sub closeProj()
        Dim frmClose As New Close
        ' Brings the form to the front, maximized, before asking whether to save.
        Me.WindowState = FormWindowState.Maximized
        Me.Show()
        Me.Activate()
        ' When saveflag is True, nothing is asked and nothing is saved. Any dialog result other
        ' than OK or Cancel continues without saving.
        If saveflag = False Then
            Dim x As DialogResult = frmClose.ShowDialog(Me)
            If x = DialogResult.OK Then
                Call Me.saveParameters()
            ElseIf x = DialogResult.Cancel Then
                cancelFlag = True
                ' Resetting senders to "Me" makes the next Closing event be intercepted again,
                ' because the close was abandoned.
                senders = "Me"
                Exit Sub
            End If
        End If
    End Sub

    Private Sub RamChlorInput_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Only the first close with senders = "Me" is cancelled. After senders becomes "Me1", a
        ' later close goes through.
        If senders = "Me" Then
            senders = "Me1"
            e.Cancel = True
            ' Handed on after this close returns: Mono's close box still uses the form. When the
            ' main window is closing, its own Closing handler closes the project instead.
            mdiForm.BeginInvoke(New MethodInvoker(Sub() If Not mdiForm.closeFlag Then mdiForm.closeproject()))
            Exit Sub
        End If
    End Sub

    Public Sub SaveAS(ByVal newFileName As String)
        ' AcceptChanges commits pending row states, which removes rows marked deleted, before the
        ' dataset is written.
        XmlSchemaRemFuelINIT2.AcceptChanges()
        Dim fs As IO.Stream = Nothing
        Try
            fs = New IO.FileStream(newFileName, IO.FileMode.Create)
            XmlSchemaRemFuelINIT2.WriteXml(fs)
            fs.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            If fs IsNot Nothing Then fs.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Puts the stored rate back into the box after invalid input. Setting Text raises TextChanged
    ''' again, this time with a valid number.
    ''' </summary>
    Sub resetDBVal(ByVal TB As TextBox, ByVal id As Integer, ByVal Family As String, ByVal zone As Integer, ByVal time As Integer)
        For Each Line As XMLSchemaRemFuelINIT.RateConstRow In XmlSchemaRemFuelINIT2.Tables("RateConst").Rows
            If Line.Component = id And Line.Family = Family And Line.Zone = zone And Line.TimePeriod = time Then
                TB.Text = Line.RateConstant
            End If
        Next
    End Sub
    ''' <summary>
    ''' val is a Double, so when a caller passes text, Option Strict Off converts it at the call and
    ''' non-numeric text throws there. The value is assigned only when it differs, so reloading a
    ''' value into its box leaves the row untouched.
    ''' </summary>
    Sub updateRate(ByVal val As Double, ByVal id As Integer, ByVal Family As String, ByVal zone As Integer, ByVal time As Integer)
        For Each Line As XMLSchemaRemFuelINIT.RateConstRow In XmlSchemaRemFuelINIT2.Tables("RateConst").Rows
            If Line.Component = id And Line.Family = Family And Line.Zone = zone And Line.TimePeriod = time Then
                If Line.RateConstant <> val Then Line.RateConstant = val
            End If
        Next
    End Sub
    Sub TBTextChange(ByVal id As Integer, ByVal TB As TextBox, ByVal Family As String, ByVal zone As Integer, ByVal time As Integer)
        ' A lone "." is let through so that a decimal point can be typed first without triggering
        ' the error.
        If TB.Text = "." Then
            Exit Sub
        End If
        If TB.Text <> "" Then
            Try
                ' Text such as "abc" fails to convert at this call, so the Catch restores the
                ' stored value and shows the message.
                Call updateRate(TB.Text, id, Family, zone, time)
            Catch
                Call resetDBVal(TB, id, Family, zone, time)
                MsgBox("Decay Rate must be numeric", MsgBoxStyle.OkOnly, "Decay Rate Error")
            End Try
        Else
            ' Clearing the box stores 0: this assignment raises TextChanged again, and the text
            ' "0" is then saved.
            TB.Text = 0
        End If

    End Sub

    Private Sub TB113_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB113.TextChanged
        ' Every TB handler passes its own box with the family, zone and period that
        ' setRateConstant uses to fill it, so the two mappings must match.
        Call TBTextChange(ListBox1.SelectedValue, TB113, "P", 1, 3)
    End Sub

    Private Sub TB112_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB112.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB112, "P", 1, 2)
    End Sub

    Private Sub TB111_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB111.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB111, "P", 1, 1)
    End Sub

    Private Sub TB121_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB121.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB121, "P", 2, 1)
    End Sub

    Private Sub TB122_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB122.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB122, "P", 2, 2)
    End Sub

    Private Sub TB123_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB123.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB123, "P", 2, 3)
    End Sub

    Private Sub TB131_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB131.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB131, "P", 3, 1)
    End Sub

    Private Sub TB132_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB132.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB132, "P", 3, 2)
    End Sub

    Private Sub TB133_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB133.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB133, "P", 3, 3)
    End Sub

    Private Sub TB211_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB211.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB211, "D", 1, 1)
    End Sub

    Private Sub TB212_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB212.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB212, "D", 1, 2)
    End Sub

    Private Sub TB213_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB213.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB213, "D", 1, 3)
    End Sub

    Private Sub TB221_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB221.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB221, "D", 2, 1)
    End Sub

    Private Sub TB222_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB222.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB222, "D", 2, 2)
    End Sub

    Private Sub TB223_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB223.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB223, "D", 2, 3)
    End Sub

    Private Sub TB231_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB231.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB231, "D", 3, 1)
    End Sub

    Private Sub TB232_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB232.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB232, "D", 3, 2)
    End Sub

    Private Sub TB233_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB233.TextChanged
        Call TBTextChange(ListBox1.SelectedValue, TB233, "D", 3, 3)
    End Sub
    ''' <summary>
    ''' Returns names in pairs, in table row order and not in the sorted view's order. For example,
    ''' two compounds give {Name1, DName1, Name2, DName2}. With no rows, cnt * 2 - 1 is -1, which
    ''' gives an empty array.
    ''' </summary>
    Function getComNames() As String()
        Dim cnt As Integer = XmlSchemaRemFuelINIT2.Tables("Compound").Rows.Count
        Dim compoundarray(cnt * 2 - 1) As String
        Dim j As Integer = 0
        For Each Line As XMLSchemaRemFuelINIT.CompoundRow In XmlSchemaRemFuelINIT2.Tables("Compound").Rows
            compoundarray(j) = Line.Name
            j = j + 1
            compoundarray(j) = Line.DName
            j = j + 1
        Next
        Return compoundarray
    End Function

    Private Sub TextBox14_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.Leave
        If Trim(TextBox14.Text) = "" Then
            ' A blank name is replaced with "Component 1" when focus leaves the box.
            TextBox14.Text = "Component 1"
        End If

    End Sub

    Private Sub TextBox57_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox57.Leave
        ' The bounds are inclusive, so 0 and 1 are accepted. Select returns focus to the box after
        ' the warning.
        ' Text that is not a number is left to the binding, which keeps the stored value.
        If IsNumeric(TextBox57.Text) AndAlso (TextBox57.Text > 1 Or TextBox57.Text < 0) Then
            MsgBox("Fraction Removed must be between 0 and 1", MsgBoxStyle.OkOnly, "Input Error")
            TextBox57.Select()
        End If
    End Sub

    Private Sub TextBox2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.Leave
        ' Comparing the text with a number converts it to Double under Option Strict Off. A value
        ' such as 0.5 is raised to 1, and text that is not numeric is left as it is.
        If IsNumeric(TextBox2.Text) AndAlso TextBox2.Text < 1 Then TextBox2.Text = 1

    End Sub

    Private Sub TextBox7_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.Leave
        If IsNumeric(TextBox7.Text) AndAlso TextBox7.Text < 1 Then TextBox7.Text = 1
    End Sub

    Private Sub TextBox10_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.Leave
        If IsNumeric(TextBox10.Text) AndAlso TextBox10.Text < 1 Then TextBox10.Text = 1
    End Sub

    Private Sub TextBox13_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.Leave
        If IsNumeric(TextBox13.Text) AndAlso TextBox13.Text < 1 Then TextBox13.Text = 1
    End Sub

    Private Sub TextBox3_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.Leave
        ' Zero or negative values become 0.1, so this value stays positive.
        If IsNumeric(TextBox3.Text) AndAlso TextBox3.Text <= 0 Then TextBox3.Text = 0.1
    End Sub

    Private Sub TextBox9_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.Leave
        ' Negative values are clamped to 0, while zero itself is allowed.
        If IsNumeric(TextBox9.Text) AndAlso TextBox9.Text < 0 Then TextBox9.Text = 0
    End Sub

    Private Sub TextBox12_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.Leave
        If IsNumeric(TextBox12.Text) AndAlso TextBox12.Text < 0 Then TextBox12.Text = 0
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The last remaining compound cannot be deleted.
        If ListBox1.Items.Count = 1 Then
            MsgBox("Must have at least one Component. Delete not allowed.", MsgBoxStyle.OkOnly, "Delete Warning")
            Exit Sub
        End If
        Dim result As MsgBoxResult = MsgBox("Do you want to DELETE " & TextBox14.Text, MsgBoxStyle.YesNo, "Delete Component")
        If result = MsgBoxResult.Yes Then
            Dim id As Integer = 0
            Try
                ' The index advances only when a row is kept or already marked deleted. After
                ' Delete, a newly added row leaves the collection and the next row moves into its
                ' index, while a stored row stays in place as Deleted and is skipped on the next
                ' pass. The loop ends only when Rows(id) runs past the end and throws, and the
                ' empty Catch absorbs that.
                While id > -1
                    If XmlSchemaRemFuelINIT2.Tables("RateConst").Rows(id).RowState <> DataRowState.Deleted Then
                        ' A rate row is matched when its Component equals the value in TextBox16.
                        If XmlSchemaRemFuelINIT2.Tables("RateConst").Rows(id)("Component") = TextBox16.Text Then
                            XmlSchemaRemFuelINIT2.Tables("RateConst").Rows(id).Delete()
                        Else
                            id = id + 1
                        End If
                    Else
                        id = id + 1
                    End If
                End While
            Catch ex As Exception

            End Try
            ' Commits the deletions, which removes the rows marked deleted, along with any other
            ' pending RateConst edits.
            XmlSchemaRemFuelINIT2.Tables("RateConst").AcceptChanges()
            Dim row As DataRowView = ListBox1.SelectedItem
            ' Deletes the selected compound through its view row, and AcceptChanges then removes
            ' it from the table.
            row.Row.Delete()
            XmlSchemaRemFuelINIT2.Tables("Compound").AcceptChanges()
        End If
    End Sub
End Class
