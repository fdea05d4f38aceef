''' <summary>
''' Runs the parameter form of the "Alpha" project inside the main window. Each test sets controls
''' or table rows and checks the form's typed DataSet, its labels, the dialog titles or the saved
''' project file. The tests cover loading, editing rates, reaction types, adding and deleting
''' components, the calculator links, and closing and saving. In xUnit, tests in the "program"
''' collection do not run in parallel with each other.
''' </summary>
<Collection("program")>
Public Class ParametersTests

    Private Shared Function Table(ByVal form As VleachGUI.RamChlorInput, ByVal name As String) As DataTable
        Return form.XmlSchemaRemFuelINIT2.Tables(name)
    End Function

    Private Shared Function Rate(ByVal form As VleachGUI.RamChlorInput, ByVal id As Integer, ByVal family As String, ByVal zone As Integer, ByVal period As Integer) As Double
        ' Component and Family are compared as quoted text, while Zone and TimePeriod are compared
        ' as numbers; (0) takes the first match and throws if no row matches.
        Return Table(form, "RateConst").Select("Component = '" & id & "' AND Family = '" & family & "' AND Zone = " & zone & " AND TimePeriod = " & period)(0)("RateConstant")
    End Function

    <Fact>
    Public Sub ValuesLoadAndEachRateBoxShowsItsFamilyZoneAndPeriod()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            ' A project that another program reads is read too.
            Dim form As VleachGUI.RamChlorInput = Nothing
            ' This stream lets others read the file but not write it, so the project must still
            ' open while the stream is held.
            Using reader As New FileStream(ProgramFolder.ProjectFolder("Alpha") & "Alpha.rfl", FileMode.Open, FileAccess.Read, FileShare.Read)
                Answering(Sub() form = OpenProject(window, 0))
            End Using
            Assert.Equal("1", form.TextBox56.Text)
            Assert.Equal("21", form.TextBox2.Text)
            For Each row As DataRow In Table(form, "RateConst").Rows
                ' Each rate of component 2 gets a code that names its own row: P rows get 10 ×
                ' zone + period, and the other family gets 100 more. For example, zone 3, period 1
                ' is 31 in P and 131 in the other family.
                If row("Component") = "2" Then row("RateConstant") = If(row("Family") = "P", 0, 100) + 10 * row("Zone") + row("TimePeriod")
            Next
            form.ListBox1.SelectedIndex = 1
            Assert.Equal("Toluene", form.TextBox14.Text)
            ' The TB1zp boxes show the P rates and the TB2zp boxes show the other family for zone
            ' z and period p. A box bound to the wrong row would show another code.
            Assert.Equal(New String() {"11", "12", "13", "21", "22", "23", "31", "32", "33", "111", "112", "113", "121", "122", "123", "131", "132", "133"},
                         New String() {form.TB111.Text, form.TB112.Text, form.TB113.Text, form.TB121.Text, form.TB122.Text, form.TB123.Text, form.TB131.Text, form.TB132.Text, form.TB133.Text,
                                       form.TB211.Text, form.TB212.Text, form.TB213.Text, form.TB221.Text, form.TB222.Text, form.TB223.Text, form.TB231.Text, form.TB232.Text, form.TB233.Text})
        End Using
    End Sub

    <Fact>
    Public Sub ATypedRateIsStoredAndANonNumericOneIsRefused()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 0)
            ' Typing a number into TB231 stores it at once in the D row for component 1, zone 3,
            ' period 1.
            form.TB231.Text = "4.5"
            Assert.Equal(4.5, Rate(form, 1, "D", 3, 1))
            ' Text that is not a number opens one dialog titled "Decay Rate Error". The box then
            ' shows 4.5 again and the stored rate does not change.
            Answering(Sub() form.TB231.Text = "abc", Press(DialogResult.OK))
            Assert.Equal(New String() {"Decay Rate Error"}, Titles.ToArray())
            Assert.Equal("4.5", form.TB231.Text)
            Assert.Equal(4.5, Rate(form, 1, "D", 3, 1))
        End Using
    End Sub

    <Fact>
    Public Sub ACountBelowOneIsRaisedAndAClearedOneIsLeftToItsBinding()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 0)
            ' The Leave handler raises 0 to 1, but empty text is left for the data binding to deal
            ' with.
            form.TextBox2.Text = "0"
            Raise(form, "TextBox2_Leave", EventArgs.Empty)
            Assert.Equal("1", form.TextBox2.Text)
            form.TextBox2.Text = ""
            Raise(form, "TextBox2_Leave", EventArgs.Empty)
            Assert.Equal("", form.TextBox2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheReactionTypeButtonsSetTheComponentsTypeAndLabels()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 0)
            ' Ireact is stored as a Long, which is why the test compares 2L and 0L; the rate label
            ' text changes with the reaction type.
            form.RB2.Checked = True
            Assert.Equal(2L, Table(form, "Compound").Rows(0)("Ireact"))
            Assert.Equal("Max Utilization Rate (mg/L/day)", form.Label32.Text)
            form.RB0.Checked = True
            Assert.Equal(0L, Table(form, "Compound").Rows(0)("Ireact"))
            Assert.Equal("Decay Rate (mg/L/day)", form.Label32.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddComponentFromTheReferenceListAndAsACopy()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 0)
            ' The first dialog builds a component from the reference name "Xylenes", with reaction
            ' type index 2, and typed values for czero and tzeromass.
            Answering(Sub() form.Button1.PerformClick(),
                      Sub(f)
                          Dim dialog As VleachGUI.NewCompound = f
                          dialog.TextBox1.Text = "Xylene A"
                          dialog.ComboBox1.SelectedItem = "Xylenes"
                          dialog.ComboBox2.SelectedIndex = 2
                          dialog.TextBox2.Text = "0.01"
                          dialog.TextBox3.Text = "20"
                          dialog.Button1.PerformClick()
                      End Sub)
            Dim added As DataRow = Table(form, "Compound").Rows(2)
            ' The new row gets the next ID, 3, and DName is its name plus "_Daughter". Koc is not
            ' typed in the dialog, yet it comes out as 240.
            Assert.Equal(New Object() {3L, "Xylene A", "Xylenes", 2L, 0.01, 20.0, 240.0, "Xylene A_Daughter"},
                         New Object() {added("ID"), added("Name"), added("RefCName"), added("Ireact"), added("czero"), added("tzeromass"), added("Koc"), added("DName")})
            Assert.Equal(4.0, Rate(form, 3, "P", 2, 3))
            Assert.Equal(0.7, Rate(form, 3, "D", 1, 1))
            ' The new component becomes the selected one in the list.
            Assert.Equal(3L, form.ListBox1.SelectedValue)
            Answering(Sub() form.Button1.PerformClick(),
                      Sub(f)
                          Dim dialog As VleachGUI.NewCompound = f
                          dialog.TextBox1.Text = "Toluene 2"
                          ' RadioButton2 copies an existing component, so czero, retard and Koc
                          ' must match Toluene's row.
                          dialog.RadioButton2.Checked = True
                          dialog.ComboBox3.SelectedItem = "Toluene"
                          dialog.Button1.PerformClick()
                      End Sub)
            Dim copy As DataRow = Table(form, "Compound").Rows(3)
            Dim toluene As DataRow = Table(form, "Compound").Rows(1)
            Assert.Equal(New Object() {4L, "Toluene 2", toluene("czero"), toluene("retard"), toluene("Koc")}, New Object() {copy("ID"), copy("Name"), copy("czero"), copy("retard"), copy("Koc")})
            ' 18 is 2 families × 3 zones × 3 periods, so every rate row of the copy holds 1.
            Assert.Equal(18, Table(form, "RateConst").Select("Component = '4' AND RateConstant = 1").Length)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteComponentKeepsTheLastOneAndTheShorterProjectOpensWhole()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 0)
            ' With Yes, the selected component is deleted, leaving one component with its 18 rate
            ' rows.
            Answering(Sub() form.Button3.PerformClick(), Press(DialogResult.Yes))
            Assert.Equal(1, Table(form, "Compound").Rows.Count)
            Assert.Equal(18, Table(form, "RateConst").Rows.Count)
            ' Deleting the last component is refused with a "Delete Warning" message, answered
            ' with OK.
            Answering(Sub() form.Button3.PerformClick(), Press(DialogResult.OK))
            Assert.Equal(New String() {"Delete Warning"}, Titles.ToArray())
            ' Reading the saved file back shows Toluene as the one component left, with all 18
            ' rates and a single REMFuel row.
            window.saveProject()
            Dim saved As New VleachGUI.XMLSchemaRemFuelINIT
            saved.ReadXml(ProgramFolder.ProjectFolder("Alpha") & "Alpha.rfl")
            Assert.Equal("Toluene", saved.Tables("Compound").Rows(0)("Name"))
            Assert.Equal(18, saved.Tables("RateConst").Rows.Count)
            Assert.Equal(1, saved.Tables("REMFuel").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub TheCalculateLinksFillRetardationConcentrationAndMass()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 0)
            ' The Calc result is 1 + 1.5 × 0.002 × 62 / 0.3 = 1.62. The 62 and 0.3 are not typed
            ' in the dialog.
            Answering(Sub() Raise(form, "LinkLabel1_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)),
                      Sub(f)
                          Dim dialog As VleachGUI.Calc = f
                          dialog.TextBox1.Text = "1.5"
                          dialog.TextBox2.Text = "0.002"
                          dialog.Button1.PerformClick()
                      End Sub)
            Assert.Equal(1 + 1.5 * 0.002 * 62 / 0.3, CDbl(form.TextBox65.Text), 9)
            Answering(Sub() Raise(form, "LinkLabel2_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)),
                      Sub(f)
                          Dim dialog As VleachGUI.CalcInitialConcentration = f
                          dialog.ComboBox1.SelectedItem = "Diesel"
                          dialog.Button1.PerformClick()
                      End Sub)
            ' Choosing "Diesel" gives 0.0001 × 200 / 78.11 × 1780 / 1000, about 0.000456.
            Assert.Equal(0.0001 * 200 / 78.11 * 1780 / 1000, CDbl(form.TextBox54.Text), 9)
            Answering(Sub() Raise(form, "LinkLabel3_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing)),
                      Sub(f)
                          Dim dialog As VleachGUI.CalcInitialConcentration = f
                          dialog.TextBox1.Text = "100"
                          dialog.ComboBox2.SelectedIndex = 1
                          dialog.Button1.PerformClick()
                      End Sub)
            ' Typing 100 with the second unit gives 100 × 3.785411784 × 0.74 × 0.01, about 2.80.
            Assert.Equal(100 * 3.785411784 * 0.74 * 0.01, CDbl(form.TextBox55.Text), 9)
        End Using
    End Sub

    <Fact>
    Public Sub CloseProjectSavesOnYesDropsOnNoAndStaysOpenOnCancel()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim file As String = ProgramFolder.ProjectFolder("Alpha") & "Alpha.rfl"
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 0)
            Table(form, "REMFuel").Rows(0)("gamma") = 2.0
            ' Cancel keeps the project open, so projectType stays "Remfuel".
            Answering(Sub() window.MenuItem17.PerformClick(), Press(DialogResult.Cancel))
            Assert.Equal("Remfuel", window.projectType)
            ' No closes the project without saving, so the file still holds gamma 1 and not 2.
            Answering(Sub() window.MenuItem17.PerformClick(), Press(DialogResult.No))
            Assert.Equal("None", window.projectType)
            Assert.Contains("<gamma>1</gamma>", IO.File.ReadAllText(file))
            form = OpenProject(window, 0)
            Table(form, "REMFuel").Rows(0)("gamma") = 3.0
            ' OK saves before closing, so the file now holds gamma 3.
            Answering(Sub() window.MenuItem17.PerformClick(), Press(DialogResult.OK))
            Assert.Contains("<gamma>3</gamma>", IO.File.ReadAllText(file))
            ' The form's own close box hands on to Close Project.
            form = OpenProject(window, 0)
            Table(form, "REMFuel").Rows(0)("gamma") = 4.0
            Answering(Sub()
                          ' Closing is finished by queued window messages, so the loop pumps them
                          ' until the form is disposed.
                          form.Close()
                          While Not form.IsDisposed
                              Application.DoEvents()
                          End While
                      End Sub, Press(DialogResult.No))
            Assert.Equal("None", window.projectType)
            ' Closing the main window asks once, drops the change on No and closes the program.
            form = OpenProject(window, 0)
            Table(form, "REMFuel").Rows(0)("gamma") = 6.0
            Dim asking As Integer
            Answering(Sub()
                          window.Close()
                          While Not window.IsDisposed
                              Application.DoEvents()
                          End While
                      End Sub, Sub(f)
                                   ' Counts the Close dialogs open at the moment of asking;
                                   ' exactly one must exist.
                                   asking = Application.OpenForms.OfType(Of VleachGUI.Close)().Count()
                                   f.DialogResult = DialogResult.No
                               End Sub)
            Application.DoEvents()
            Assert.Equal(1, asking)
            ' Answering No leaves the file as last saved, with gamma 3 and not 6.
            Assert.Contains("<gamma>3</gamma>", IO.File.ReadAllText(file))
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsWritesANewProjectAndOpensIt()
        Using window As VleachGUI.MIDImainAPP = StartWith("Alpha")
            Dim form As VleachGUI.RamChlorInput = OpenProject(window, 0)
            Table(form, "REMFuel").Rows(0)("gamma") = 5.0
            Directory.CreateDirectory(ProgramFolder.ProjectFolder("Site B"))
            ' The old file is far longer than the new XML. The text must end at the closing tag,
            ' so any leftover "old" would fail the check.
            File.WriteAllText(ProgramFolder.ProjectFolder("Site B") & "Site B.rfl", New String(" "c, 20000) & "old")
            Answering(Sub() window.MenuItem7.PerformClick(),
                      Sub(f) TypeFileName(f, Application.StartupPath & "/Projects/Site B.rfl"))
            Assert.Contains("<gamma>5</gamma>", File.ReadAllText(ProgramFolder.ProjectFolder("Site B") & "Site B.rfl"))
            Assert.EndsWith("</XMLSchemaRemFuelINIT>", File.ReadAllText(ProgramFolder.ProjectFolder("Site B") & "Site B.rfl").TrimEnd())
            ' After saving, the new project becomes the open one, both in projOrg and in the
            ' project tree.
            Assert.Equal("Site B", window.projOrg.actName)
            Assert.Equal("Site B", window.mainTR.Nodes(0).Nodes(1).Text)
        End Using
    End Sub

End Class
