Imports System.Data.OleDb
Imports System.Data.SqlClient

Partial Public Class RamChlorInput
    Inherits System.Windows.Forms.Form
    Public projOrg As ProjectOrg
    Public mdiForm As MIDImainAPP
    Public saveflag, cancelFlag As Boolean
    Public senders As String
    Public mythread As Threading.Thread
    Public OutPut As RamChlorOuput
    ''' <summary>
    ''' Declared bounds are upper indices, so initMass has 5 slots (0 to 4), initConc 6, and initRF
    ''' 3.
    ''' </summary>
    Public initMass(4) As Object
    Public initConc(5) As Object
    Public initRF(2) As Object

    Public Sub New(ByVal porg As ProjectOrg, ByVal mdi As MIDImainAPP)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' A form of its own binding context, as on .NET: under Mono an MDI child opened later
        ' shares its parent's, and its bound boxes never show the project's values.
        Me.BindingContext = New BindingContext
        projOrg = porg
        mdiForm = mdi
    End Sub

End Class
