''' <summary>
''' Add Component: either a new component from the reference list (options = 0: cName, refcName,
''' the reaction type rtype with its rates drate, HURate and MURate, koc, and the typed INITConc
''' and INITMass), or a copy of an existing component (options = 1: cName and its cID).
''' </summary>
Public Class NewCompound
    Public options As Integer
    Public cName, refcName As String
    Public rtype As Integer
    Public drate, HURate, MURate, koc As Double
    Public INITConc, INITMass As Double
    Public cID As Integer
    Private reference As DataSet
    Private compounds As DataTable

    Public Sub New(ByVal compoundTable As DataTable, ByVal referenceTables As DataSet)
        InitializeComponent()
        compounds = compoundTable
        reference = referenceTables
        For Each row As DataRow In reference.Tables("RefTable").Rows
            ComboBox1.Items.Add(row("Component"))
        Next
        For Each row As DataRow In compounds.Rows
            ' Deleted rows are skipped, since reading a field of a deleted DataRow throws.
            If row.RowState <> DataRowState.Deleted Then ComboBox3.Items.Add(row("Name"))
        Next
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        If ComboBox3.Items.Count > 0 Then ComboBox3.SelectedIndex = 0
        ' ComboBox2 starts at index 1, so rtype defaults to 1 and drate comes from 1OrderDRate.
        ComboBox2.SelectedIndex = 1
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Panel1 and ComboBox3 are always enabled opposite to each other, following RadioButton1.
        Panel1.Enabled = RadioButton1.Checked
        ComboBox3.Enabled = Not RadioButton1.Checked
    End Sub

    ''' <summary>
    ''' A DBNull reference cell becomes 0, so a missing rate or Koc gives 0 instead of an exception
    ''' from CDbl.
    ''' </summary>
    Private Shared Function Number(ByVal value As Object) As Double
        If IsDBNull(value) Then Return 0
        Return CDbl(value)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Please enter a component name", MsgBoxStyle.OkOnly, "Add Component")
            Exit Sub
        End If
        cName = Trim(TextBox1.Text)
        If RadioButton2.Checked Then
            options = 1
            ' Apostrophes in the name are doubled for the Select filter, and the first matching
            ' row's ID is taken, so with duplicate names the first row wins.
            cID = compounds.Select("Name = '" & CStr(ComboBox3.SelectedItem).Replace("'", "''") & "'")(0)("ID")
        Else
            If Not IsNumeric(TextBox2.Text) Or Not IsNumeric(TextBox3.Text) Then
                MsgBox("Initial concentration and mass must be numeric", MsgBoxStyle.OkOnly, "Add Component")
                Exit Sub
            End If
            options = 0
            ' The reference row is found by position, which holds because ComboBox1 was filled
            ' from RefTable.Rows in the same order.
            Dim row As DataRow = reference.Tables("RefTable").Rows(ComboBox1.SelectedIndex)
            refcName = row("Component")
            rtype = ComboBox2.SelectedIndex
            ' Only rtype 0 reads 0OrderDRate, and any other index reads 1OrderDRate, so index 2
            ' also gets the first-order rate.
            drate = Number(row(If(rtype = 0, "0OrderDRate", "1OrderDRate")))
            HURate = Number(row("HalfSatConst"))
            MURate = Number(row("MaxSatConst"))
            koc = Number(row("Koc"))
            INITConc = CDbl(TextBox2.Text)
            INITMass = CDbl(TextBox3.Text)
        End If
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
