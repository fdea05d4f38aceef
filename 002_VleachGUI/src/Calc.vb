''' <summary>
''' Retardation factor RF = 1 + bulk density (TextBox1, kg/L) * foc (TextBox2) * Koc (TextBox3,
''' L/kg) / porosity. previous() refills the bulk density and foc unless its first slot is -9999.
''' </summary>
Public Class Calc
    Public RF As Double
    Private porosity As Double

    Public Sub New(ByVal porosityValue As Double, ByVal Koc As Double, ByVal previous() As Object)
        InitializeComponent()
        porosity = porosityValue
        Label4.Text = "Porosity: " & porosity
        If previous(0) <> -9999 Then
            TextBox1.Text = previous(0)
            TextBox2.Text = previous(1)
        End If
        TextBox3.Text = Koc
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not (IsNumeric(TextBox1.Text) And IsNumeric(TextBox2.Text) And IsNumeric(TextBox3.Text)) Or porosity <= 0 Then
            MsgBox("Bulk density, foc and Koc must be numeric and the porosity above zero", MsgBoxStyle.OkOnly, "Retardation Factor")
            Exit Sub
        End If
        RF = 1 + CDbl(TextBox1.Text) * CDbl(TextBox2.Text) * CDbl(TextBox3.Text) / porosity
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
