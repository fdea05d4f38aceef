''' <summary>
''' Runs the model from an opened project and checks the files written, the output file list and
''' both result views. It then feeds the graphical view hand-written output files to test how it
''' reads them. A run needs the solver executable on PATH, which is prepended only when the rule
''' check is expected to pass. ViewOf and Node keep the order the view needs: open the project,
''' write the files, then select the node that builds the view.
''' </summary>
<Collection("program")>
Public Class RunTests

    ''' <summary>Puts stubs/bin first on PATH, as the README's start command does.</summary>
    Private Shared Sub FindTheStandIns()
        ' Walks up from the base folder until one holds a stubs folder. TrimEnd drops the trailing
        ' slash so GetDirectoryName yields the parent: for "/a/b/" it gives "/a" rather than
        ' "/a/b".
        Dim root As String = AppDomain.CurrentDomain.BaseDirectory
        While Not Directory.Exists(Path.Combine(root, "stubs"))
            root = Path.GetDirectoryName(root.TrimEnd("/"c))
        End While
        ' The bin folder is joined with ':' and put in front, so it is searched before the rest of
        ' PATH.
        Environment.SetEnvironmentVariable("PATH", Path.Combine(root, "stubs", "bin") & ":" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ''' <summary>
    ''' Follows child indexes down from the active project's root node. Path (1, 0) opens the text
    ''' output view and (1, 1) the graphical one.
    ''' </summary>
    Private Shared Function Node(ByVal window As VleachGUI.MIDImainAPP, ByVal ParamArray path() As Integer) As TreeNode
        Dim n As TreeNode = window.actProjTREE.Nodes(0)
        For Each i As Integer In path
            n = n.Nodes(i)
        Next
        Return n
    End Function

    <Fact>
    Public Sub RunChecksWritesTheInputAndTheResultsAreViewed()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 0)
            Dim folder As String = ProgramFolder.ProjectFolder("Alpha").Replace("\", "/")
            ' A t1 of 7 breaks a rule, so the run stops at the check's message box and writes no
            ' .inp file.
            form.XmlSchemaRemFuelINIT2.Tables("REMFuel").Rows(0)("t1") = 7.0
            Answering(Sub() form.RunRamChlor(), Press(DialogResult.OK))
            Assert.Equal(New String() {"Source Zone Input Parameters"}, Titles.ToArray())
            Assert.False(File.Exists(folder & "Alpha.inp"))
            form.XmlSchemaRemFuelINIT2.Tables("REMFuel").Rows(0)("t1") = 5.0
            FindTheStandIns()
            Answering(Sub() form.RunRamChlor(), Press(DialogResult.OK))
            Assert.Equal(New String() {"REMChlor Model"}, Titles.ToArray())
            ' The batch file closes the quoted solver path and then redirects input with '<'.
            Assert.Contains("REMFuel_FTRN.exe" & Chr(34) & "<", File.ReadAllText(folder & "Alpha.BAT"))
            Assert.Equal(New Object() {"Alpha.inp", "Alpha.out", "Discharge.csv", "REMFuel.csv"}, window.FileListBox1.Items.Cast(Of Object).ToArray())
            window.actProjTREE.SelectedNode = Node(window, 1, 0)
            ' Index 1 of the file list is Alpha.out, whose whole text must show in the output
            ' form.
            window.FileListBox1.SelectedIndex = 1
            Assert.Equal(File.ReadAllText(folder & "Alpha.out"), window.outFileForm.TextBox1.Text)
            Assert.Contains("Benzene", window.outFileForm.TextBox1.Text)

            window.actProjTREE.SelectedNode = Node(window, 1, 1)
            Dim view As VleachGUI.RamChlorOuput = window.REMchlorOUT
            Assert.Equal(New Object() {"0.000", "10.000", "20.000", "30.000", "40.000"}, view.ListBox1.Items.Cast(Of Object).ToArray())
            ' Index 2 chooses the time 20.000.
            view.ListBox1.SelectedIndex = 2
            Dim rows As DataTable = view.XmlSchemaRamChlorOutput11.Tables("Output")
            Assert.Equal(21, rows.Rows.Count)
            ' The rows of the chosen time, Y and Z, as the solver wrote them.
            Dim expected As String = File.ReadAllLines(folder & "REMFuel.csv").First(Function(l) l.StartsWith("20.000,41.000,0.000,0.000,"))
            ' Column 4 of a csv line is the first compound's value, which the view shows as
            ' Benzene in row 2 for Y 0 and Z 0.
            Assert.Equal(Double.Parse(expected.Split(","c)(4), Globalization.CultureInfo.InvariantCulture), rows.Rows(2)("Benzene"))
            Assert.True(CDbl(rows.Rows(0)("Benzene")) > CDbl(rows.Rows(20)("Benzene")))
            ' Unticking a series hides it in the chosen data set only.
            view.CheckedListBox1.SelectedIndex = 2
            view.CheckedListBox1.SetItemChecked(2, False)
            ' Switching to RadioButton3 shows Chart3 and reloads the ticks for that data set,
            ' where item 2 was never unticked.
            view.RadioButton3.Checked = True
            Assert.Equal(21, view.XmlSchemaRamChlorOutput11.Tables("Output1").Rows.Count)
            Assert.True(view.Chart3.Visible)
            Assert.True(view.CheckedListBox1.GetItemChecked(2))
            view.CheckedListBox1.SelectedIndex = 0
            view.CheckedListBox1.SetItemChecked(0, False)
            ' Back on RadioButton1, item 2's earlier untick is restored, while item 0, unticked
            ' under RadioButton3, stays shown.
            view.RadioButton1.Checked = True
            Assert.Equal(New Boolean() {True, False}, New Boolean() {view.Chart1.Series(0).Visible, view.Chart1.Series(2).Visible})
            Assert.Equal(New Boolean() {True, False}, New Boolean() {view.CheckedListBox1.GetItemChecked(0), view.CheckedListBox1.GetItemChecked(2)})
            ' Ticking an item that is not the selected row shows that item's series only.
            view.CheckedListBox1.SetItemChecked(2, True)
            Assert.Equal(New Boolean() {True, True}, New Boolean() {view.Chart1.Series(0).Visible, view.Chart1.Series(2).Visible})
            ' Y = 0 and Z = 0 drop the Y/Z subtitle; a Y off the axis brings it back.
            Answering(Sub() view.ListBox2.SelectedIndex = 2)
            Assert.Empty(Titles)
            Assert.Equal("Y Direction = 10.000 Meters ; Z Direction = 0.000 Meters", view.Chart1.Titles(1).Text)
            view.Close()
        End Using
    End Sub

    <Fact>
    Public Sub WithoutOutputFilesTheViewsSaySo()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            OpenProject(window, 0)
            ' No run has been made, so selecting the text view reports one Error.
            Answering(Sub() window.actProjTREE.SelectedNode = Node(window, 1, 0), Press(DialogResult.OK))
            Assert.Equal(New String() {"Error"}, Titles.ToArray())
            ' The graphical view also reports one dialog and keeps no view.
            Answering(Sub() window.actProjTREE.SelectedNode = Node(window, 1, 1), Press(DialogResult.OK))
            Assert.Single(Titles)
            Assert.Null(window.REMchlorOUT)
        End Using
    End Sub

    ''' <summary>Opens the graphical view on hand-written output files of project Alpha.</summary>
    Private Shared Function ViewOf(ByVal window As VleachGUI.MIDImainAPP, ByVal variables As String, ByVal results As String) As VleachGUI.RamChlorOuput
        OpenProject(window, 0)
        ' Selecting the graphics node is what reads these files, so they must exist before it.
        File.WriteAllText(ProgramFolder.ProjectFolder("Alpha") & "variables.var", variables)
        File.WriteAllText(ProgramFolder.ProjectFolder("Alpha") & "REMFuel.csv", results)
        window.actProjTREE.SelectedNode = Node(window, 1, 1)
        Return window.REMchlorOUT
    End Function

    <Fact>
    Public Sub TheReaderSkipsEarlierTimesAndPutsTheExponentIn()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim view As VleachGUI.RamChlorOuput = Nothing
            ' Two times at X 0 and 5, and the lines at time 1 must be skipped. Values such as
            ' 1.5-003 lack the E: read as 1.5E-003 they give 0.0015, and 1.25-002 gives 0.0125.
            Answering(Sub() view = ViewOf(window, "T,1" & vbLf & "T,2" & vbLf & "X,0" & vbLf & "X,5" & vbLf & "Y,0" & vbLf & "Z,0" & vbLf,
                "Time,X,Y,Z,C1,CD1,C2,CD2" & vbLf & "1,0,0,0,9E0,9E0,9E0,9E0," & vbLf & "1,5,0,0,9E0,9E0,9E0,9E0," & vbLf &
                "2,0,0,0,1.5-003,2.5E-01,3E0,4E0," & vbLf & "2,5,0,0,1.25-002,0E0,0E0,0E0," & vbLf))
            Assert.Empty(Titles)
            view.ListBox1.SelectedIndex = 1
            Dim rows As DataTable = view.XmlSchemaRamChlorOutput11.Tables("Output")
            Assert.Equal(2, rows.Rows.Count)
            ' Row 0 holds time 2, X 0, C1 0.0015 and CD1 0.25.
            Assert.Equal(New Object() {2.0, 0.0, 0.0015, 0.25}, New Object() {rows.Rows(0)(0), rows.Rows(0)(1), rows.Rows(0)(4), rows.Rows(0)(5)})
            Assert.Equal(0.0125, rows.Rows(1)(4))
            view.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ANotANumberInTheVariablesStopsTheView()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            OpenProject(window, 0)
            ' An X written as NaN must stop the time list from loading.
            File.WriteAllText(ProgramFolder.ProjectFolder("Alpha") & "variables.var", "T,1" & vbLf & "X,NaN" & vbLf & "X,5" & vbLf)
            ' The view is built directly and LoadTime is called, so the error comes from reading
            ' alone.
            Using view As New VleachGUI.RamChlorOuput(window.projOrg, window.RamForm.getComNames())
                Answering(Sub() view.LoadTime(), Press(DialogResult.OK))
                Assert.Equal(New String() {"Not A Number - Error"}, Titles.ToArray())
                Assert.False(view.Chart1.Visible)
                Assert.Empty(view.ListBox4.Items)
            End Using
        End Using
    End Sub

End Class
