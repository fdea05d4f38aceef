Imports System.IO

Module StartModule1

    Public file As String

    <STAThread()> _
    Public Sub Main(ByVal CmdArgs() As String)
        'CmdArgs- An Array List That Should Have Is the Path
        Try
            file = CmdArgs(0)
            exportEXCEL()
        Catch ex As IndexOutOfRangeException
            MsgBox("Requires FilePath Argument")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        System.Windows.Forms.Application.Exit()
    End Sub
    Public Sub exportEXCEL()

        Dim app As Excel.Application = New Excel.ApplicationClass
        Dim b As FileStream
        Dim r As StreamReader
        Dim wss As Excel.Worksheet
        Dim d As Object
        Dim s As String
        Dim d2 As Object
        Dim sa() As String
        Dim j As Object
        Dim st As String
        Dim sa1() As String

        If app Is Nothing Then
            MsgBox("Couldn't start Excel")
        Else
            wss = New Excel.WorksheetClass
            Try
                app.Visible = True
                wss = app.Workbooks.Add.activesheet
                app.ActiveWindow.Visible = True
                With wss
                    .Visible = True
                End With
                b = New FileStream(file, FileMode.Open, FileAccess.Read)
                r = New StreamReader(b)
                st = r.ReadLine
                st = Trim(st)
                sa1 = st.Split(" ")
                'get total number of columns
                d = 0
                d2 = 1
                For Each s In sa1
                    ' Splitting on single spaces yields empty parts for repeated spaces, so "1  2"
                    ' gives three parts but two columns.
                    If s.length > 0 Then
                        d = d + 1
                    End If
                Next
                ' Column count comes from the first line only; a later line with more values
                ' overruns sa and is reported by the Catch below.
                ReDim sa(d - 1)
                'end of get total number of columns


                While (st <> Nothing)
                    'put raw data into matrices/arrays
                    j = 0
                    ' A shorter line leaves no values of the previous line behind.
                    ReDim sa(d - 1)
                    For Each s In sa1
                        If (s.length > 0) Then
                            sa(j) = s
                            j = j + 1
                        End If
                    Next
                    'put intermed data from arrays to worksheet cells
                    For j = 1 To sa.length Step 1
                        ' Worksheet cells are 1-based, hence j - 1.
                        wss.Cells(d2, j).value = sa(j - 1)
                    Next
                    'end of puttng intermed data from arrays to worksheet cells
                    'end of puttingraw data into matrices/arrays
                    d2 = d2 + 1
                    st = r.ReadLine
                    ' At end of file Trim turns Nothing into an empty string, which VB compares
                    ' equal to Nothing, so the loop stops; a blank line stops it too.
                    st = Trim(st)
                    sa1 = st.Split(" ")
                End While

                ' Quit is never called, so the workbook stays open for the user.
                wss = Nothing
                app = Nothing
                r.Close()
                b.Close()
            Catch ex As Exception
                MsgBox("Error when attempting to create Excel File")
                If b IsNot Nothing Then b.Close()
                wss = Nothing
                app = Nothing
            End Try

        End If

    End Sub

End Module
