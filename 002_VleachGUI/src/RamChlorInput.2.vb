Option Strict Off
Option Explicit On 
Imports ChartFX.WinForms
Imports system.io

Partial Public Class RamChlorInput
	Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region


End Class
