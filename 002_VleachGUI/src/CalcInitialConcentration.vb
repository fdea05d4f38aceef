''' <summary>
''' Initial concentration (mode 0) or initial mass (mode 1) of a component from its NAPL type
''' (ComboBox1, the TYPE rows in OrderSort order), which picks the LNAPL row of that type and
''' compound. Mode 0: initCon (g/L) = mole fraction * pure solubility, the mole fraction being the
''' mass fraction * NAPL molecular weight / molecular weight. Mode 1: initMass (kg) = NAPL volume
''' (TextBox1, in the unit of ComboBox2) * NAPL density (TextBox7, kg/L) * mass fraction (TextBox8).
''' previous() refills the boxes unless its first slot is -9999.
''' </summary>
Public Class CalcInitialConcentration
    Public initCon, initMass As Double
    Private compound As String
    Private reference As DataSet
    Private mode As Integer
    ' Litres in one unit of ComboBox2: litres, US gallons, cubic metres.
    Private Shared ReadOnly litres() As Double = {1, 3.785411784, 1000}

    Public Sub New(ByVal referenceCompound As Object, ByVal referenceTables As DataSet, ByVal previous() As Object, ByVal calcMode As Integer)
        InitializeComponent()
        compound = Convert.ToString(referenceCompound)
        reference = referenceTables
        mode = calcMode
        Label1.Text = "Compound: " & compound
        Panel1.Visible = (mode = 0)
        Panel2.Visible = (mode = 1)
        Me.Text = If(mode = 0, "Initial Concentration", "Initial Mass")
        For Each row As DataRowView In reference.Tables("TYPE").DefaultView
            ComboBox1.Items.Add(row("TypeNAPL"))
        Next
        ComboBox2.SelectedIndex = 0
        If previous(0) <> -9999 Then
            ComboBox1.SelectedIndex = previous(0)
            If mode = 0 Then
                TextBox2.Text = previous(1)
                TextBox3.Text = previous(2)
                TextBox4.Text = previous(3)
                TextBox5.Text = previous(4)
                TextBox6.Text = previous(5)
            Else
                TextBox1.Text = previous(1)
                TextBox7.Text = previous(2)
                TextBox8.Text = previous(3)
                ComboBox2.SelectedIndex = previous(4)
            End If
        ElseIf ComboBox1.Items.Count > 0 Then
            ComboBox1.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>Fills the boxes from the LNAPL row of the chosen type and this compound.</summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim rows() As DataRow = reference.Tables("LNAPL").Select("TypeNAPL = '" & CStr(ComboBox1.SelectedItem).Replace("'", "''") & "' AND Component = '" & compound.Replace("'", "''") & "'")
        If rows.Length = 0 Then
            Label2.Text = "No data for " & compound & " in this NAPL type"
            Exit Sub
        End If
        Label2.Text = ""
        TextBox2.Text = rows(0)("MassFraction")
        TextBox3.Text = rows(0)("NAPLMolecularWT")
        TextBox4.Text = rows(0)("MolecularWT")
        TextBox5.Text = rows(0)("Solubility")
        TextBox7.Text = rows(0)("NAPLDensity")
        TextBox8.Text = rows(0)("MassFraction")
        Calculate()
    End Sub

    ''' <summary>Computes the result; False when an input is not a number.</summary>
    Private Function Calculate() As Boolean
        If mode = 0 Then
            If Not (IsNumeric(TextBox2.Text) And IsNumeric(TextBox3.Text) And IsNumeric(TextBox4.Text) And IsNumeric(TextBox5.Text)) Then Return False
            ' Solubility is in mg/L and the concentration in g/L.
            initCon = CDbl(TextBox2.Text) * CDbl(TextBox3.Text) / CDbl(TextBox4.Text) * CDbl(TextBox5.Text) / 1000
            TextBox6.Text = initCon.ToString("G6")
        Else
            If Not (IsNumeric(TextBox1.Text) And IsNumeric(TextBox7.Text) And IsNumeric(TextBox8.Text)) Then Return False
            initMass = CDbl(TextBox1.Text) * litres(ComboBox2.SelectedIndex) * CDbl(TextBox7.Text) * CDbl(TextBox8.Text)
            Label3.Text = "Mass (kg): " & initMass.ToString("G6")
        End If
        Return True
    End Function

    Private Sub Inputs_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged, TextBox5.TextChanged, TextBox7.TextChanged, TextBox8.TextChanged, ComboBox2.SelectedIndexChanged
        Calculate()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not Calculate() Then
            MsgBox("All values must be numeric", MsgBoxStyle.OkOnly, Me.Text)
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
