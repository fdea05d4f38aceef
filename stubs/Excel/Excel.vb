' Stand-in for Excel, a host program reached through COM on Windows: only the part of its object
' model that GUIEXCEL calls. It keeps the cells that are set and writes each one to standard output
' as it is set ("R2C3 = 4.5"); it saves no workbook.

Public Class Application
    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As New Workbooks
    Public ReadOnly Property ActiveWindow As New Window
End Class

Public Class ApplicationClass
    Inherits Application
End Class

Public Class Workbooks
    Public Function Add() As Workbook
        Return New Workbook
    End Function
End Class

Public Class Workbook
    Public ReadOnly Property ActiveSheet As Worksheet = New WorksheetClass
End Class

Public Class Window
    Public Property Visible As Boolean
End Class

Public Class Worksheet
    Public Property Visible As Boolean
    ''' <summary>The values set so far, by "R{row}C{column}".</summary>
    Public ReadOnly Values As New Dictionary(Of String, Object)

    Public ReadOnly Property Cells(ByVal row As Integer, ByVal column As Integer) As Range
        Get
            Return New Range(Me, "R" & row & "C" & column)
        End Get
    End Property
End Class

Public Class WorksheetClass
    Inherits Worksheet
End Class

Public Class Range
    Private ReadOnly sheet As Worksheet
    Private ReadOnly address As String

    Public Sub New(ByVal sheet As Worksheet, ByVal address As String)
        Me.sheet = sheet
        Me.address = address
    End Sub

    Public Property Value As Object
        Get
            Dim v As Object = Nothing
            sheet.Values.TryGetValue(address, v)
            Return v
        End Get
        Set(ByVal v As Object)
            sheet.Values(address) = v
            Console.WriteLine(address & " = " & Convert.ToString(v))
        End Set
    End Property
End Class
