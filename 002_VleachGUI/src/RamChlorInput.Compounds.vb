' Event handlers of the input form that add compounds to the Compound and RateConst tables of
' XmlSchemaRemFuelINIT2, switch the reaction-type display, and fill the initial concentration,
' mass and RF boxes from helper dialogs. Adding a compound does one of two things. It builds a new
' Compound row plus a three-zone by three-period grid of rate constants for families P and D, or
' it copies an existing compound and its RateConst rows under a new ID. The reaction-type radio
' buttons write Ireact into the compound selected in ListBox1 and then call setVisible, which
' relabels the rate captions and resets the grid tooltips. ListBox1's ValueMember is "ID" except
' while a concentration or mass dialog is open, when it is "RefCName". The arrays initRF, initConc
' and initMass carry each helper dialog's inputs from one opening to the next.
Option Strict Off
Option Explicit On 
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Xml
Imports System.Math


Partial Public Class RamChlorInput
    Inherits System.Windows.Forms.Form
    'Initial mass input

    'Initial conc input


#Region " Windows Form Designer generated code "


#End Region

#Region " Add Compound "
    ''' <summary>
    ''' Shows the NewCompound dialog over the Compound table and the reference schema. On OK it adds
    ''' one Compound row, with an ID one above the current largest, plus that compound's RateConst
    ''' rows. On Cancel nothing is added.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim DialogResult1 As System.Windows.Forms.DialogResult

        Dim i As Integer
        Dim newCompound1 As NewCompound
        Dim NewRateConstRow As XMLSchemaRemFuelINIT.RateConstRow
        Dim NewCompoundRow As XMLSchemaRemFuelINIT.CompoundRow
        Dim row As XMLSchemaRemFuelINIT.CompoundRow

        newCompound1 = New NewCompound(Me.XmlSchemaRemFuelINIT2.Tables("Compound"), XsdSchemaREMFuelRef1)

        DialogResult1 = newCompound1.ShowDialog()
        If DialogResult1 = System.Windows.Forms.DialogResult.OK Then

            Dim j As Integer = 0
            Dim decayrate As Double = 0
            Dim UMrate As Double = 0

            ' Finds the largest existing ID so the new one cannot collide. For example, IDs 1, 2
            ' and 5 give j = 5 and a new ID of 6, while an empty table leaves j = 0 and gives ID
            ' 1.
            For Each row In Me.XmlSchemaRemFuelINIT2.Tables("Compound").Rows()
                If row.ID > j Then
                    j = row.ID
                End If
            Next

            ' An options value of 0 builds the compound from the dialog's own values. Any other
            ' value copies the compound whose ID equals cID.
            If newCompound1.options = 0 Then
                NewCompoundRow = Me.XmlSchemaRemFuelINIT2.Tables("Compound").NewRow
                NewCompoundRow.Name = newCompound1.cName
                NewCompoundRow.Ireact = newCompound1.rtype


                ' Chooses which dialog rates feed the P and D rows. Type 0 puts drate in P and 0
                ' in D. Type 1 puts drate in both and sets Yield21 to 0.001, so a drate of 0.3
                ' fills all eighteen rows with 0.3. Type 2 puts HURate in P and MURate in D. Any
                ' other rtype matches no case, so both rates stay 0 and Yield21 is not set here.
                Select Case newCompound1.rtype
                    Case 0
                        decayrate = newCompound1.drate
                        UMrate = 0
                        NewCompoundRow.Yield21 = 0
                    Case 1
                        decayrate = newCompound1.drate
                        UMrate = newCompound1.drate
                        NewCompoundRow.Yield21 = 0.001
                    Case 2
                        decayrate = newCompound1.HURate
                        UMrate = newCompound1.MURate
                        NewCompoundRow.Yield21 = 0
                End Select


                NewCompoundRow.RefCName = newCompound1.refcName
                NewCompoundRow.DName = newCompound1.cName & "_Daughter"
                NewCompoundRow.ID = j + 1
                ' Every new compound starts with rates 0 and retard 1. Only the copy branch takes
                ' these values from an existing row.
                NewCompoundRow.rates = 0
                NewCompoundRow.retard = 1
                NewCompoundRow.czero = newCompound1.INITConc
                NewCompoundRow.tzeromass = newCompound1.INITMass
                NewCompoundRow.Koc = newCompound1.koc
                Me.XmlSchemaRemFuelINIT2.Tables("Compound").Rows.Add(NewCompoundRow)

                'add new rows
                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                ' Nine family P rows follow, covering zones 1 to 3 by time periods 1 to 3, and all
                ' hold decayrate. Component is the new ID written as a string, which is what ties
                ' each rate row to this compound.
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "P"
                NewRateConstRow.Zone = 1
                NewRateConstRow.TimePeriod = 1
                NewRateConstRow.RateConstant = decayrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "P"
                NewRateConstRow.Zone = 1
                NewRateConstRow.TimePeriod = 2
                NewRateConstRow.RateConstant = decayrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "P"
                NewRateConstRow.Zone = 1
                NewRateConstRow.TimePeriod = 3
                NewRateConstRow.RateConstant = decayrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "P"
                NewRateConstRow.Zone = 2
                NewRateConstRow.TimePeriod = 1
                NewRateConstRow.RateConstant = decayrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "P"
                NewRateConstRow.Zone = 2
                NewRateConstRow.TimePeriod = 2
                NewRateConstRow.RateConstant = decayrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "P"
                NewRateConstRow.Zone = 2
                NewRateConstRow.TimePeriod = 3
                NewRateConstRow.RateConstant = decayrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "P"
                NewRateConstRow.Zone = 3
                NewRateConstRow.TimePeriod = 1
                NewRateConstRow.RateConstant = decayrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "P"
                NewRateConstRow.Zone = 3
                NewRateConstRow.TimePeriod = 2
                NewRateConstRow.RateConstant = decayrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "P"
                NewRateConstRow.Zone = 3
                NewRateConstRow.TimePeriod = 3
                NewRateConstRow.RateConstant = decayrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                ' The nine family D rows repeat the same zone and period grid, holding UMrate
                ' instead.
                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "D"
                NewRateConstRow.Zone = 1
                NewRateConstRow.TimePeriod = 1
                NewRateConstRow.RateConstant = UMrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "D"
                NewRateConstRow.Zone = 1
                NewRateConstRow.TimePeriod = 2
                NewRateConstRow.RateConstant = UMrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "D"
                NewRateConstRow.Zone = 1
                NewRateConstRow.TimePeriod = 3
                NewRateConstRow.RateConstant = UMrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "D"
                NewRateConstRow.Zone = 2
                NewRateConstRow.TimePeriod = 1
                NewRateConstRow.RateConstant = UMrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "D"
                NewRateConstRow.Zone = 2
                NewRateConstRow.TimePeriod = 2
                NewRateConstRow.RateConstant = UMrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "D"
                NewRateConstRow.Zone = 2
                NewRateConstRow.TimePeriod = 3
                NewRateConstRow.RateConstant = UMrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "D"
                NewRateConstRow.Zone = 3
                NewRateConstRow.TimePeriod = 1
                NewRateConstRow.RateConstant = UMrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "D"
                NewRateConstRow.Zone = 3
                NewRateConstRow.TimePeriod = 2
                NewRateConstRow.RateConstant = UMrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

                NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                NewRateConstRow.Component = (j + 1).ToString
                NewRateConstRow.Family = "D"
                NewRateConstRow.Zone = 3
                NewRateConstRow.TimePeriod = 3
                NewRateConstRow.RateConstant = UMrate
                Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)

            Else
                ' In the copy branch the new row gets its own name, ID and daughter name. Every
                ' other field comes from the first Compound row whose ID equals cID. If no row
                ' matches, those fields keep the new row's defaults.
                Dim newdata As XMLSchemaRemFuelINIT.RateConstRow
                NewCompoundRow = Me.XmlSchemaRemFuelINIT2.Tables("Compound").NewRow
                NewCompoundRow.Name = newCompound1.cName

                NewCompoundRow.ID = j + 1
                NewCompoundRow.DName = newCompound1.cName & "_Daughter"
                For Each row In Me.XmlSchemaRemFuelINIT2.Tables("Compound").Rows
                    If row.ID = newCompound1.cID Then
                        NewCompoundRow.Ireact = row.Ireact
                        NewCompoundRow.rates = row.rates
                        NewCompoundRow.retard = row.retard
                        NewCompoundRow.Yield21 = row.Yield21
                        NewCompoundRow.czero = row.czero
                        NewCompoundRow.tzeromass = row.tzeromass
                        NewCompoundRow.RefCName = row.RefCName
                        ' A failure reading Koc is shown in a message but not rethrown. A null Koc
                        ' on the source row is one such case. The fields above are already copied
                        ' by then, and the row is still added.
                        Try
                            NewCompoundRow.Koc = row.Koc
                        Catch ex As Exception
                            MsgBox(ex.Message)
                        End Try

                        Exit For
                    End If
                Next

                Me.XmlSchemaRemFuelINIT2.Tables("Compound").Rows.Add(NewCompoundRow)

                ' The loop has no exit test. It stops when Rows(i) runs past the last row and
                ' throws, and the Catch swallows that. Any other exception while copying ends the
                ' copy with its message shown, leaving only the rows copied so far.
                i = 0
                Try
                    Do
                        ' Rows appended during this scan carry Component j + 1, which is above
                        ' every existing ID. They therefore never match cID and are not copied a
                        ' second time, though the scan still walks over them before running off
                        ' the end. Component is text and is compared with cID through Visual
                        ' Basic's implicit conversion, so "3" matches ID 3.
                        newdata = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows(i)
                        If newdata.Component = newCompound1.cID Then
                            NewRateConstRow = Me.XmlSchemaRemFuelINIT2.Tables("RateConst").NewRow
                            NewRateConstRow.Component = (j + 1).ToString
                            NewRateConstRow.Family = newdata("Family")
                            NewRateConstRow.Zone = newdata("Zone")
                            NewRateConstRow.TimePeriod = newdata("TimePeriod")
                            NewRateConstRow.RateConstant = newdata("RateConstant")
                            Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Add(NewRateConstRow)
                        End If
                        i = i + 1
                    Loop
                Catch ex As Exception
                    If i < Me.XmlSchemaRemFuelINIT2.Tables("RateConst").Rows.Count Then MsgBox(ex.Message)
                End Try


            End If
            ' Selecting the new compound by value relies on ValueMember being "ID". The two link
            ' handlers below restore that setting after their dialogs close.
            ListBox1.SelectedValue = CLng(j + 1)
        End If


        ' The dialog is disposed after both OK and Cancel, once its results have been read.
        newCompound1.Dispose()
        newCompound1 = Nothing
    End Sub
#End Region

#Region " Set pictures for reactions and TOOLTIPS for Input boxes"


    ''' <summary>
    ''' Copies the typed text into Label30 with a " Years" suffix on every change. The text is not
    ''' checked for being a number.
    ''' </summary>
    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        Label30.Text = TextBox52.Text & " Years"

    End Sub

    ''' <summary>
    ''' Does the same for TextBox53, copying its text into Label31.
    ''' </summary>
    Private Sub TextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged
        Label31.Text = TextBox53.Text & " Years"

    End Sub

    ''' <summary>
    ''' pFamilyTip goes to the nine TB1xx boxes (family P) and dFamilyTip to the nine TB2xx boxes
    ''' (family D), a 3 by 3 grid each. Any failure is ignored, so the tooltips may be left partly set.
    ''' </summary>
    Private Sub SetToolTip(ByVal pFamilyTip As String, ByVal dFamilyTip As String)
        Try
            ToolTip1.SetToolTip(TB113, pFamilyTip)
            ToolTip1.SetToolTip(TB123, pFamilyTip)
            ToolTip1.SetToolTip(TB133, pFamilyTip)
            ToolTip1.SetToolTip(TB112, pFamilyTip)
            ToolTip1.SetToolTip(TB122, pFamilyTip)
            ToolTip1.SetToolTip(TB132, pFamilyTip)
            ToolTip1.SetToolTip(TB111, pFamilyTip)
            ToolTip1.SetToolTip(TB121, pFamilyTip)
            ToolTip1.SetToolTip(TB131, pFamilyTip)

            ToolTip1.SetToolTip(TB213, dFamilyTip)
            ToolTip1.SetToolTip(TB223, dFamilyTip)
            ToolTip1.SetToolTip(TB233, dFamilyTip)
            ToolTip1.SetToolTip(TB212, dFamilyTip)
            ToolTip1.SetToolTip(TB222, dFamilyTip)
            ToolTip1.SetToolTip(TB232, dFamilyTip)
            ToolTip1.SetToolTip(TB211, dFamilyTip)
            ToolTip1.SetToolTip(TB221, dFamilyTip)
            ToolTip1.SetToolTip(TB231, dFamilyTip)

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Sets visibility and captions from whichever of RB0, RB1 and RB2 is checked. If none is
    ''' checked, nothing changes.
    ''' </summary>
    Private Sub setVisible()
        ' RB0 does not touch TextBox15 and Label22, so they keep whatever visibility the previous
        ' mode left them with.
        If RB0.Checked Then
            Panel9.Visible = False
            Label89.Visible = False
            TextBox80.Visible = False
            Label32.Text = "Decay Rate (mg/L/day)"
            Label26.Text = "Decay Rate (mg/L/day)"
            SetToolTip("Plume decay rate constant(mg/L/day)", "Plume decay rate constant(mg/L/day)")

        ElseIf RB1.Checked Then
            Panel9.Visible = True
            Label89.Visible = True
            TextBox80.Visible = True
            Label32.Text = "Decay Rate (per year)"
            Label26.Text = "Decay Rate (per year)"

            TextBox15.Visible = True
            Label22.Visible = True

            SetToolTip("Plume decay rate constant 1/yr", "Plume decay rate constant 1/yr")
        ElseIf RB2.Checked Then
            Panel9.Visible = True
            Label89.Visible = False
            TextBox80.Visible = False
            Label32.Text = "Max Utilization Rate (mg/L/day)"
            Label26.Text = "Half Utilization Rate (mg/L)"

            TextBox15.Visible = False
            Label22.Visible = False
            SetToolTip("Max Utilization Rate Constant(mg/L/day)", "Half Utilization Rate Constant(mg/L)")

        End If

    End Sub
 

    ''' <summary>
    ''' CheckedChanged also fires on the button that loses its check, so only the newly checked
    ''' button writes Ireact 0 into the selected compound. ListBox1 must have a selected item;
    ''' otherwise row is Nothing and the write fails.
    ''' </summary>
    Private Sub RB0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB0.CheckedChanged
        If RB0.Checked Then
            Dim row As DataRowView = CType(Me.ListBox1.SelectedItem, DataRowView)
            row("Ireact") = 0
            setVisible()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as RB0, writing Ireact 1.
    ''' </summary>
    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged
        If RB1.Checked Then
            Dim row As DataRowView = CType(Me.ListBox1.SelectedItem, DataRowView)
            row("Ireact") = 1
            setVisible()
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as RB0, writing Ireact 2.
    ''' </summary>
    Private Sub RB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged
        If RB2.Checked Then
            Dim row As DataRowView = CType(Me.ListBox1.SelectedItem, DataRowView)
            row("Ireact") = 2
            setVisible()

        End If
    End Sub


#End Region


#Region " Initial Concentration and Mass "


    ''' <summary>
    ''' Opens Calc with the values of TextBox64 and TextBox17 and the remembered initRF inputs.
    ''' CType throws if either box does not hold a number.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim DialogReturn As DialogResult
        Dim calcForm As Calc = New Calc(CType(TextBox64.Text, Double), CType(TextBox17.Text, Double), initRF)
        DialogReturn = calcForm.ShowDialog
        ' On OK the three inputs are saved back into initRF, so the next opening starts from them.
        ' The computed RF goes into TextBox65.
        If DialogReturn = DialogResult.OK Then
            initRF(0) = calcForm.TextBox1.Text
            initRF(1) = calcForm.TextBox2.Text
            initRF(2) = calcForm.TextBox3.Text

            TextBox65.Text = CType(calcForm.RF, String)
            'Change focus
            TextBox65.Focus()
        End If
        calcForm.Dispose()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Switches ValueMember so that SelectedValue yields the selected compound's RefCName,
        ' which CalcInitialConcentration receives. The mode argument is 0 here. LinkLabel3 passes
        ' 1 and reads its result from initMass instead of initCon.
        ListBox1.ValueMember = "RefCName"
        Dim DialogReturn As DialogResult
        Dim calcForm As CalcInitialConcentration = New CalcInitialConcentration(ListBox1.SelectedValue, XsdSchemaREMFuelRef1, initConc, 0)
        DialogReturn = calcForm.ShowDialog
        If DialogReturn = DialogResult.OK Then
            ' initConc keeps the combo index in slot 0 and the five text values in slots 1 to 5.
            ' The array is passed back to the dialog on the next opening.
            initConc(0) = calcForm.ComboBox1.SelectedIndex
            initConc(1) = calcForm.TextBox2.Text
            initConc(2) = calcForm.TextBox3.Text
            initConc(3) = calcForm.TextBox4.Text
            initConc(4) = calcForm.TextBox5.Text
            initConc(5) = calcForm.TextBox6.Text

            TextBox54.Text = CType(calcForm.initCon, String)
            'Change focus
            TextBox54.Focus()
        End If
        calcForm.Dispose()
        ' Restores "ID", which Button1_Click depends on when it selects a new compound by its ID.
        ListBox1.ValueMember = "ID"

    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ListBox1.ValueMember = "RefCName"
        Dim DialogReturn As DialogResult
        Dim calcForm As CalcInitialConcentration = New CalcInitialConcentration(ListBox1.SelectedValue, XsdSchemaREMFuelRef1, initMass, 1)
        DialogReturn = calcForm.ShowDialog
        If DialogReturn = DialogResult.OK Then
            ' In initMass, slots 0 and 4 hold the two combo indexes and slots 1 to 3 hold the
            ' three text values.
            initMass(0) = calcForm.ComboBox1.SelectedIndex
            initMass(1) = calcForm.TextBox1.Text
            initMass(2) = calcForm.TextBox7.Text
            initMass(3) = calcForm.TextBox8.Text
            initMass(4) = calcForm.ComboBox2.SelectedIndex
            TextBox55.Text = CType(calcForm.initMass, String)
            'Change focus
            TextBox55.Focus()
        End If
        calcForm.Dispose()
        ListBox1.ValueMember = "ID"

    End Sub
#End Region

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Writes the reference dataset XsdSchemaREMFuelRef1 to a fixed path on the C drive,
        ' replacing any file already there.
        XsdSchemaREMFuelRef1.WriteXml("C:\test222222.xml")
    End Sub

    Private Sub Label68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label68.Click

    End Sub
End Class
