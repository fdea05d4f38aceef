''' <summary>
''' Writes a plain-text input file for a plume remediation model from a DataSet, as pairs of label
''' lines each followed by one comma-separated line of values. WriteInp reads the first row of the
''' "REMFuel" and "OutXYZ" tables, then loops over every row of "Compound" and writes one block per
''' compound. Real numbers go through Db so each carries a decimal point or exponent; counts and
''' codes are written as they are. Per-compound rate constants come from findRate, which searches
''' the "RateConst" table by component ID, family letter ("P" or "D"), zone and time period.
''' </summary>
Public Class RemFuelInputFile
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Overwrites fileName if it exists. The order of WriteLine calls is the file layout: values on
    ''' each line follow the names in the header line just above them.
    ''' </summary>
    Public Sub WriteInp(ByVal data As DataSet, ByVal fileName As String)
        ' Only the first REMFuel row is read and any further rows are ignored. This line runs
        ' before the file is opened, so an empty REMFuel table throws without creating or
        ' truncating the file.
        Dim inp As DataRow = data.Tables("REMFuel").Rows(0)
        Dim fs As New System.IO.FileStream(fileName, IO.FileMode.Create)
        Dim sr As New System.IO.StreamWriter(fs)
        Try
        sr.WriteLine("***REMFuel GLOBAL VARIABLES **source zone parameters")
        sr.WriteLine("gamma, xremove, t1, t2")
        ' Each field goes through Db, which takes a Double. A DBNull or non-numeric field throws
        ' InvalidCastException partway through writing, leaving a truncated file, which the
        ' Finally below still closes.
        sr.WriteLine(Db(inp("gamma")) & ", " & Db(inp("xremove")) & ", " & Db(inp("t1")) _
                               & ", " & Db(inp("t2")))
        sr.WriteLine("***source zone parameters")
        sr.WriteLine(" ysource (m), zsource (m), xsource (m), vd (m/yr)")
        ' The values are written in header order, ysource, zsource, xsource, vd, and not in x, y,
        ' z order.
        sr.WriteLine(Db(inp("ysource")) & ", " & Db(inp("zsource")) & ", " & Db(inp("xsource")) _
                     & ", " & Db(inp("vd")))
        sr.WriteLine("***transport and streamtube velocity parameters")
        sr.WriteLine("porosity,  sigmav, vmin, vmax, ntubes, alphay (m), alphaz (m)")
        ' ntubes goes through CStr instead of Db, so it is written as a whole count such as "20"
        ' with no trailing point. The neighbouring values are reals and get one.
        sr.WriteLine(Db(inp("porosity")) & ", " & Db(inp("sigmav")) & ", " & Db(inp("vmin")) _
                         & ", " & Db(inp("vmax")) & ", " & CStr(inp("ntubes")) & ", " & Db(inp("alphay")) _
                         & ", " & Db(inp("alphaz")))
        sr.WriteLine("***distance to end of zone 1 and zone 2 for plume remediation")
        sr.WriteLine("x1, x2 (m)")
        ' The column names (distZoneX1, tPlume1) differ from the header text (x1, tplume1).
        ' Renaming one does not rename the other.
        sr.WriteLine(Db(inp("distZoneX1")) & ", " & Db(inp("distZoneX2")))
        sr.WriteLine("***length of period 1 and period 2 for plume remediation")
        sr.WriteLine("tplume1, tplume2 (yr)")
        sr.WriteLine(Db(inp("tPlume1")) & ", " & Db(inp("tPlume2")))
        ' The grid settings come from the first OutXYZ row. It is read inside the Try, so an empty
        ' OutXYZ table throws after the earlier sections are written, and the Finally closes the
        ' partly written file.
        Dim xyz As DataRow = data.Tables("OutXYZ").Rows(0)
        sr.WriteLine("***x-direction locations")
        sr.WriteLine("nx, xmin (m), xmax (m)")
        ' nx, ny, nz and nt use CStr, like ntubes, so they are written as counts without a decimal
        ' point. Each count is followed by its min and max as reals.
        sr.WriteLine(CStr(xyz("nx")) & ", " & Db(xyz("xMin")) & ", " & Db(xyz("xMax")))
        sr.WriteLine("***y-direction locations")
        sr.WriteLine("ny, ymin (m), ymax (m)")
        sr.WriteLine(CStr(xyz("ny")) & ", " & Db(xyz("yMin")) & ", " & Db(xyz("yMax")))
        sr.WriteLine("***z-direction locations")
        sr.WriteLine("nz, zmin (m), zmax (m)")
        sr.WriteLine(CStr(xyz("nz")) & ", " & Db(xyz("zMin")) & ", " & Db(xyz("zMax")))
        sr.WriteLine("***times")
        sr.WriteLine("nt, tmin, tmax")
        sr.WriteLine(CStr(xyz("nt")) & ", " & Db(xyz("tMin")) & ", " & Db(xyz("tMax")))
        Dim com As DataTable = data.Tables("Compound")
        ' A 1-based position of the compound in the file. It is used in labels such as czero(1)
        ' and rates(1), and it advances once at the end of each pass.
        Dim it As Integer = 1
        sr.WriteLine("***NUMBER OF LNAPL COMPOUNDS--------loop over these------------------------")
        sr.WriteLine("ncompounds")
        ' The count is written before the loop, so it equals the number of compound blocks that
        ' follow. An empty Compound table writes "0" and then no blocks.
        sr.WriteLine(com.Rows.Count)
        Dim row As DataRow

        For Each row In com.Rows
            sr.WriteLine("+++COMPOUND SPECIFIC VARIABLES for LNAPL component #" _
                         & it.ToString() & "(" & row("Name") & ")source and plume")
            sr.WriteLine("czero(" & it.ToString() & "),tzeromass(" & it.ToString() & "),rates(" _
            & it.ToString() & "),retard(" & it.ToString() & "),yield21(" & it.ToString() & _
            "),ireact(" & it.ToString() & ")")
            ' ireact is appended directly rather than through Db, so an integer code is written
            ' without a trailing point. The same value then selects the rate block below.
            sr.WriteLine(Db(row("czero")) & "," & Db(row("tzeromass")) & "," & _
            Db(row("rates")) & "," & Db(row("retard")) & "," & Db(row("yield21")) & "," _
            & row("ireact"))
            ' Cases 0, 1 and 2 each write three zone sections for the parent family "P" and three
            ' for the daughter family "D", each with periods 1 to 3 on one line. Any other ireact
            ' value writes nothing after the compound's value line.
            Select Case CInt(row("ireact"))
                Case 0
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " parent plume decay rate constants in zone 1 for 3 time periods")
                    sr.WriteLine("ratep1(" & it.ToString() & ",1,1), ratep1(" & it.ToString() & ",1,2), ratep1(" & it.ToString() & ",1,3) (1/yr)")
                    ' For a compound whose ID is 7, this line writes the RateConst values for
                    ' Family "P", Component "7", Zone 1, TimePeriods 1, 2 and 3, joined by commas
                    ' with no spaces.
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "P", 1, 1)) & "," & Db(findRate(data, row("ID").ToString(), "P", 1, 2)) & "," & Db(findRate(data, row("ID").ToString(), "P", 1, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " parent plume decay rate constants in zone 2 for 3 time periods")
                    sr.WriteLine("ratep1(" & it.ToString() & ",2,1), ratep1(" & it.ToString() & ",2,2), ratep1(" & it.ToString() & ",2,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "P", 2, 1)) & "," & Db(findRate(data, row("ID").ToString(), "P", 2, 2)) & "," & Db(findRate(data, row("ID").ToString(), "P", 2, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " parent plume decay rate constants in zone 3 for 3 time periods")
                    sr.WriteLine("ratep1(" & it.ToString() & ",3,1), ratep1(" & it.ToString() & ",3,2), ratep1(" & it.ToString() & ",3,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "P", 3, 1)) & "," & Db(findRate(data, row("ID").ToString(), "P", 3, 2)) & "," & Db(findRate(data, row("ID").ToString(), "P", 3, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " No daughter plume decay rate Zero Order")
                    sr.WriteLine("ratep2(" & it.ToString() & ",1,1), ratep1(" & it.ToString() & ",1,2), ratep1(" & it.ToString() & ",1,3) (1/yr)")
                    ' The daughter rates for ireact 0 are the literal text "0.,0.,0.". RateConst
                    ' is not consulted here, so any "D" rows for the compound do not reach the
                    ' file.
                    sr.WriteLine("0.,0.,0.")
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " No daughter plume decay rate Zero Order")
                    sr.WriteLine("ratep2(" & it.ToString() & ",2,1), ratep1(" & it.ToString() & ",2,2), ratep1(" & it.ToString() & ",2,3) (1/yr)")
                    sr.WriteLine("0.,0.,0.")
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " No daughter plume decay rate Zero Order")
                    sr.WriteLine("ratep2(" & it.ToString() & ",3,1), ratep1(" & it.ToString() & ",3,2), ratep1(" & it.ToString() & ",3,3) (1/yr)")
                    sr.WriteLine("0.,0.,0.")

                Case 1
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " parent plume decay rate constants in zone 1 for 3 time periods")
                    sr.WriteLine("ratep1(" & it.ToString() & ",1,1), ratep1(" & it.ToString() & ",1,2), ratep1(" & it.ToString() & ",1,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "P", 1, 1)) & "," & Db(findRate(data, row("ID").ToString(), "P", 1, 2)) & "," & Db(findRate(data, row("ID").ToString(), "P", 1, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " parent plume decay rate constants in zone 2 for 3 time periods")
                    sr.WriteLine("ratep1(" & it.ToString() & ",2,1), ratep1(" & it.ToString() & ",2,2), ratep1(" & it.ToString() & ",2,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "P", 2, 1)) & "," & Db(findRate(data, row("ID").ToString(), "P", 2, 2)) & "," & Db(findRate(data, row("ID").ToString(), "P", 2, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " parent plume decay rate constants in zone 3 for 3 time periods")
                    sr.WriteLine("ratep1(" & it.ToString() & ",3,1), ratep1(" & it.ToString() & ",3,2), ratep1(" & it.ToString() & ",3,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "P", 3, 1)) & "," & Db(findRate(data, row("ID").ToString(), "P", 3, 2)) & "," & Db(findRate(data, row("ID").ToString(), "P", 3, 3)))

                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " daughter plume decay rate constants in zone 1 for 3 time periods")
                    sr.WriteLine("ratep2(" & it.ToString() & ",1,1), ratep1(" & it.ToString() & ",1,2), ratep1(" & it.ToString() & ",1,3) (1/yr)")
                    ' For ireact 1, the daughter rates are looked up from the "D" family with the
                    ' same zone and period indices as the parent rows above.
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "D", 1, 1)) & "," & Db(findRate(data, row("ID").ToString(), "D", 1, 2)) & "," & Db(findRate(data, row("ID").ToString(), "D", 1, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " daughter plume decay rate constants in zone 2 for 3 time periods")
                    sr.WriteLine("ratep2(" & it.ToString() & ",2,1), ratep1(" & it.ToString() & ",2,2), ratep1(" & it.ToString() & ",2,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "D", 2, 1)) & "," & Db(findRate(data, row("ID").ToString(), "D", 2, 2)) & "," & Db(findRate(data, row("ID").ToString(), "D", 2, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " daughter plume decay rate constants in zone 3 for 3 time periods")
                    sr.WriteLine("ratep2(" & it.ToString() & ",3,1), ratep1(" & it.ToString() & ",3,2), ratep1(" & it.ToString() & ",3,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "D", 3, 1)) & "," & Db(findRate(data, row("ID").ToString(), "D", 3, 2)) & "," & Db(findRate(data, row("ID").ToString(), "D", 3, 3)))
                Case 2
                    ' For ireact 2, the same "P" and "D" lookups are written under Monod labels.
                    ' "P" rows supply the half-utilization constants and "D" rows supply the
                    ' max-utilization constants.
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " Monod Half Utilization Rate constants in zone 1 for 3 time periods")
                    sr.WriteLine("ratep1(" & it.ToString() & ",1,1), ratep1(" & it.ToString() & ",1,2), ratep1(" & it.ToString() & ",1,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "P", 1, 1)) & "," & Db(findRate(data, row("ID").ToString(), "P", 1, 2)) & "," & Db(findRate(data, row("ID").ToString(), "P", 1, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " Monod Half Utilization Rate constants in zone 2 for 3 time periods")
                    sr.WriteLine("ratep1(" & it.ToString() & ",2,1), ratep1(" & it.ToString() & ",2,2), ratep1(" & it.ToString() & ",2,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "P", 2, 1)) & "," & Db(findRate(data, row("ID").ToString(), "P", 2, 2)) & "," & Db(findRate(data, row("ID").ToString(), "P", 2, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " Monod Half Utilization Rate constants in zone 3 for 3 time periods")
                    sr.WriteLine("ratep1(" & it.ToString() & ",3,1), ratep1(" & it.ToString() & ",3,2), ratep1(" & it.ToString() & ",3,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "P", 3, 1)) & "," & Db(findRate(data, row("ID").ToString(), "P", 3, 2)) & "," & Db(findRate(data, row("ID").ToString(), "P", 3, 3)))

                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " Monod Max Utilization Rate constants in zone 1 for 3 time periods")
                    sr.WriteLine("ratep2(" & it.ToString() & ",1,1), ratep1(" & it.ToString() & ",1,2), ratep1(" & it.ToString() & ",1,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "D", 1, 1)) & "," & Db(findRate(data, row("ID").ToString(), "D", 1, 2)) & "," & Db(findRate(data, row("ID").ToString(), "D", 1, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " Monod Max Utilization Rate constants in zone 2 for 3 time periods")
                    sr.WriteLine("ratep2(" & it.ToString() & ",2,1), ratep1(" & it.ToString() & ",2,2), ratep1(" & it.ToString() & ",2,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "D", 2, 1)) & "," & Db(findRate(data, row("ID").ToString(), "D", 2, 2)) & "," & Db(findRate(data, row("ID").ToString(), "D", 2, 3)))
                    sr.WriteLine("**LNAPL COMPONENT " & it.ToString() & " Monod Max Utilization Rate constants in zone 3 for 3 time periods")
                    sr.WriteLine("ratep2(" & it.ToString() & ",3,1), ratep1(" & it.ToString() & ",3,2), ratep1(" & it.ToString() & ",3,3) (1/yr)")
                    sr.WriteLine(Db(findRate(data, row("ID").ToString(), "D", 3, 1)) & "," & Db(findRate(data, row("ID").ToString(), "D", 3, 2)) & "," & Db(findRate(data, row("ID").ToString(), "D", 3, 3)))
            End Select
            ' Advances the label index, so the second compound's lines read czero(2),
            ' ratep1(2,1,1) and so on.
            it += 1
        Next
        Finally
        ' Closing the writer flushes the buffered text; without it, the end of the file can be
        ' lost. Both are closed also when a value fails to convert.
        sr.Close()
        fs.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Returns the RateConstant of the first RateConst row whose Family, Component, Zone and
    ''' TimePeriod all match. If no row matches, the loop ends without Return, so the function
    ''' yields the Double default 0, and WriteInp writes it as "0.".
    ''' </summary>
    Function findRate(ByVal data As DataSet, ByVal com As String, ByVal Family As String, ByVal zone As Integer, ByVal period As Integer) As Double
        Dim row As DataRow
        ' A linear scan over the whole table on each call. For a compound with ireact 1 or 2,
        ' WriteInp makes 18 calls.
        For Each row In data.Tables("RateConst").Rows
            ' And does not short-circuit, so all four comparisons run on every row. Comparing
            ' these Object fields with = is late-bound, which lets the Component field be matched
            ' against the ID text passed in as com.
            If row("Family") = Family And row("Component") = com And _
               row("Zone") = zone And row("TimePeriod") = period Then
                ' Stops at the first match, so if duplicate key rows exist, only the earliest one
                ' in table order is used.
                Return CDbl(row("RateConstant"))
            End If
        Next
    End Function
    ''' <summary>
    ''' Formats a value so the model file always reads it as a real number. A string with no "E" and
    ''' no "." after its first character gets a trailing "." appended: 5 becomes "5.", 0.25 stays
    ''' "0.25", and 1E-05 stays as it is. The point is used whatever the machine's culture.
    ''' </summary>
    Function Db(ByVal val As Double) As String
        ' InvariantCulture keeps "." as the decimal separator. Under a culture that uses a comma,
        ' 0.25 would otherwise come out as "0,25" and split into two values on a comma-separated
        ' line.
        Dim st As String = val.ToString(Globalization.CultureInfo.InvariantCulture)
        ' An exponent form such as "1E-05" already reads as real, so it is returned unchanged and
        ' no point is appended after the exponent.
        If st.IndexOf("E") > 0 Then
            Return st

        ElseIf st.LastIndexOf(".") > 0 Then
            Return st
        Else
            ' Whole numbers reach this branch: 5 becomes "5.", -3 becomes "-3." and 0 becomes
            ' "0.".
            Return st & "."
        End If
    End Function
End Class
