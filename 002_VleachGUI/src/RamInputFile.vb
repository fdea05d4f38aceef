''' <summary>
''' Writes a plain-text input file from a DataSet of three tables. Row 0 of table 0 supplies the
''' source, transport, zone, period, slope-factor and yield values. The rows of table 1 supply decay
''' rate constants, looked up by component, zone and period. Row 0 of table 2 supplies the output
''' grid and time ranges. WriteInp drives the whole write, in a fixed order: an asterisk header, a
''' line naming the values, then a comma-separated value line. It calls findRate for each of the 36
''' rate constants and Db for every real value, while counts go through CStr.
''' </summary>
Public Class RamInputFile

  Sub New()

  End Sub

    ''' <summary>
    ''' Each field is looked up by column name, so a missing column throws. Each cell is converted
    ''' to Double when passed to Db, so a DBNull cell throws an InvalidCastException.
    ''' </summary>
    Sub WriteInp(ByVal data As DataSet, ByVal fileName As String)

    ' Row 0 of table 0 is read before the file is opened, so an empty table throws before any
    ' existing file is touched.
    Dim s0 As DataRow = data.Tables(0).Rows(0)
    Dim s2 As DataRow

    ' FileMode.Create truncates an existing file of the same name. An exception raised after this
    ' point leaves only the lines written so far, because the Finally block closes the file but
    ' does not remove it.
    Dim fs As New System.IO.FileStream(fileName, IO.FileMode.Create)
    Dim sw As New System.IO.StreamWriter(fs)
    Try

        sw.WriteLine("***source zone parameters")
        sw.WriteLine("czero (g/l), tzeromass (kg), gamma, xremove, t1, t2")
        sw.WriteLine(Db(s0("czero")) & ", " & Db(s0("tzeromass")) & ", " & Db(s0("gamma")) & ", " & Db(s0("xremove")) & ", " & Db(s0("t1")) & ", " & Db(s0("t2")))

        sw.WriteLine("***source zone parameters")
        sw.WriteLine("rates (1/yr), ysource (m), zsource (m), vd (m/yr)")
        sw.WriteLine(Db(s0("rates")) & ", " & Db(s0("ysource")) & ", " & Db(s0("zsource")) & ", " & Db(s0("vd")))

        sw.WriteLine("***transport and streamtube velocity parameters")
        sw.WriteLine("porosity, retard, sigmav, vmin, vmax, ntubes, alphay (m), alphaz (m)")
        ' ntubes is a count written with CStr, so it carries no trailing point. Passing it through
        ' Db would turn 10 into "10.".
        sw.WriteLine(Db(s0("porosity")) & ", " & Db(s0("retard")) & ", " & Db(s0("sigmav")) & ", " & Db(s0("vmin")) & ", " & Db(s0("vmax")) & ", " & CStr(s0("ntubes")) & ", " & Db(s0("alphay")) & ", " & Db(s0("alphaz")))

        sw.WriteLine("***distance to end of zone 1 and zone 2 for plume remediation")
        sw.WriteLine("x1, x2 (m)")
        sw.WriteLine(Db(s0("distZoneX1")) & ", " & Db(s0("distZoneX2")))

        sw.WriteLine("***length of period 1 and period 2 for plume remediation")
        sw.WriteLine("tplume1, tplume2 (yr)")
        sw.WriteLine(Db(s0("tPlume1")) & ", " & Db(s0("tPlume2")))

        sw.WriteLine("***lifetime cancer risk oral slope factors, per (mg/kg) per day")
        sw.WriteLine("slopef(1), slopef(2), slopef(3), slopef(4)")
        sw.WriteLine(Db(s0("slopef1")) & ", " & Db(s0("slopef2")) & ", " & Db(s0("slopef3")) & ", " & Db(s0("slopef4")))

        sw.WriteLine("***lifetime cancer risk inhalation slope factors, per (mg/kg) per day")
        sw.WriteLine("slopef(1), slopef(2), slopef(3), slopef(4)")
        ' The inhalation factors come from the columns slopef11 to slopef41, yet the names line
        ' repeats slopef(1) to slopef(4). Only the section header tells them apart.
        sw.WriteLine(Db(s0("slopef11")) & ", " & Db(s0("slopef21")) & ", " & Db(s0("slopef31")) & ", " & Db(s0("slopef41")))

        sw.WriteLine("***yield coefficients for chain reactions")
        sw.WriteLine("yield21, yield32, yield43")
        sw.WriteLine(Db(s0("yield21")) & ", " & Db(s0("yield32")) & ", " & Db(s0("yield43")))

        'Actual ID Rates are written here.  There are 3 periods for each
        '3 zones.  Each zone has unique
        'rates.
        sw.WriteLine("**11COMPONENT 1 plume decay rate constants in zone 1 for 3 time periods **111**")
        ' The indices read as ratep(component, zone, period). Each of the 36 findRate calls scans
        ' all of table 1 again, so a missing combination silently writes "0." rather than failing.
        sw.WriteLine("ratep(1,1,1), ratep(1,1,2), ratep(1,1,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C1", 1, 1)) & ", " & Db(findRate(data, "C1", 1, 2)) & ", " & Db(findRate(data, "C1", 1, 3)))

        sw.WriteLine("***COMPONENT 1 plume decay rate constants in zone 2 for 3 time periods")
        sw.WriteLine("ratep(1,2,1), ratep(1,2,2), ratep(1,2,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C1", 2, 1)) & ", " & Db(findRate(data, "C1", 2, 2)) & ", " & Db(findRate(data, "C1", 2, 3)))

        sw.WriteLine("***COMPONENT 1 plume decay rate constants in zone 3 for 3 time periods")
        sw.WriteLine("ratep(1,3,1), ratep(1,3,2), ratep(1,3,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C1", 3, 1)) & ", " & Db(findRate(data, "C1", 3, 2)) & ", " & Db(findRate(data, "C1", 3, 3)))

        sw.WriteLine("**22COMPONENT 2 plume decay rate constants in zone 1 for 3 time periods **222**")
        sw.WriteLine("ratep(2,1,1), ratep(2,1,2), ratep(2,1,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C2", 1, 1)) & ", " & Db(findRate(data, "C2", 1, 2)) & ", " & Db(findRate(data, "C2", 1, 3)))

        sw.WriteLine("***COMPONENT 2 plume decay rate constants in zone 2 for 3 time periods")
        sw.WriteLine("ratep(2,2,1), ratep(2,2,2), ratep(2,2,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C2", 2, 1)) & ", " & Db(findRate(data, "C2", 2, 2)) & ", " & Db(findRate(data, "C2", 2, 3)))

        sw.WriteLine("***COMPONENT 2 plume decay rate constants in zone 3 for 3 time periods")
        sw.WriteLine("ratep(2,3,1), ratep(2,3,2), ratep(2,3,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C2", 3, 1)) & ", " & Db(findRate(data, "C2", 3, 2)) & ", " & Db(findRate(data, "C2", 3, 3)))

        sw.WriteLine("**33COMPONENT 3 plume decay rate constants in zone 1 for 3 time periods **333**")
        sw.WriteLine("ratep(3,1,1), ratep(3,1,2), ratep(3,1,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C3", 1, 1)) & ", " & Db(findRate(data, "C3", 1, 2)) & ", " & Db(findRate(data, "C3", 1, 3)))

        sw.WriteLine("***COMPONENT 3 plume decay rate constants in zone 2 for 3 time periods")
        sw.WriteLine("ratep(3,2,1), ratep(3,2,2), ratep(3,2,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C3", 2, 1)) & ", " & Db(findRate(data, "C3", 2, 2)) & ", " & Db(findRate(data, "C3", 2, 3)))

        sw.WriteLine("***COMPONENT 3 plume decay rate constants in zone 3 for 3 time periods")
        sw.WriteLine("ratep(3,3,1), ratep(3,3,2), ratep(3,3,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C3", 3, 1)) & ", " & Db(findRate(data, "C3", 3, 2)) & ", " & Db(findRate(data, "C3", 3, 3)))

        sw.WriteLine("**44COMPONENT 4 plume decay rate constants in zone 1 for 3 time periods **444**")
        sw.WriteLine("ratep(4,1,1), ratep(4,1,2), ratep(4,1,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C4", 1, 1)) & ", " & Db(findRate(data, "C4", 1, 2)) & ", " & Db(findRate(data, "C4", 1, 3)))

        sw.WriteLine("***COMPONENT 4 plume decay rate constants in zone 2 for 3 time periods")
        sw.WriteLine("ratep(4,2,1), ratep(4,2,2), ratep(4,2,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C4", 2, 1)) & ", " & Db(findRate(data, "C4", 2, 2)) & ", " & Db(findRate(data, "C4", 2, 3)))

        sw.WriteLine("***COMPONENT 4 plume decay rate constants in zone 3 for 3 time periods")
        sw.WriteLine("ratep(4,3,1), ratep(4,3,2), ratep(4,3,3) (1/yr)")
        sw.WriteLine(Db(findRate(data, "C4", 3, 1)) & ", " & Db(findRate(data, "C4", 3, 2)) & ", " & Db(findRate(data, "C4", 3, 3)))

        'output location information
        s2 = data.Tables(2).Rows(0)

        ' Row 0 of table 2 is read only after every rate section is written, so an empty table 2
        ' throws with the file already partly filled.
        sw.WriteLine("***x-direction locations")
        sw.WriteLine("nx, xmin (m), xmax (m)")
        ' The point counts nx, ny, nz and nt use CStr like ntubes, while the range bounds use Db.
        sw.WriteLine(CStr(s2("nx")) & ", " & Db(s2("xMin")) & ", " & Db(s2("xMax")))

        sw.WriteLine("***y-direction locations")
        sw.WriteLine("ny, ymin (m), ymax (m)")
        sw.WriteLine(CStr(s2("ny")) & ", " & Db(s2("yMin")) & ", " & Db(s2("yMax")))

        sw.WriteLine("***z-direction locations")
        sw.WriteLine("nz, zmin (m), zmax (m)")
        sw.WriteLine(CStr(s2("nz")) & ", " & Db(s2("zMin")) & ", " & Db(s2("zMax")))

        sw.WriteLine("***times")
        sw.WriteLine("nt, tmin, tmax")
        sw.WriteLine(CStr(s2("nt")) & ", " & Db(s2("tMin")) & ", " & Db(s2("tMax")))

    Finally
        ' Closing the writer first flushes its buffered text before the underlying stream is
        ' closed, also when a value fails to convert.
        sw.Close()
        fs.Close()
    End Try

    End Sub
    ''' <summary>
    ''' Scans the rows of table 1 in order and returns the RateConstant of the first row whose
    ''' Component, Zone and TimePeriod all match, so a duplicate row is ignored. If no row matches,
    ''' the function ends without assigning a value and returns 0.0. For example, ("C2", 3, 1)
    ''' returns the rate of the first row holding "C2", 3 and 1.
    ''' </summary>
    Function findRate(ByVal data As DataSet, ByVal com As String, ByVal zone As Integer, ByVal period As Integer) As Double

        Dim rr As DataRow
        For Each rr In data.Tables(1).Rows
            ' The comparisons are late-bound on Object cells, and And evaluates all three of them
            ' even after one fails.
            If rr("Component") = com And rr("Zone") = zone And rr("TimePeriod") = period Then
                findRate = rr("RateConstant")
                Exit Function
            End If
        Next

    End Function

    'translate double to string, add "." at end when there is no decimal point
    Function Db(ByVal val As Double) As String
        ' The value is converted by the invariant culture's default formatting, whatever the
        ' machine's culture. For example, 5 becomes "5." and 2.5 stays "2.5", so every real carries
        ' a decimal point. Exponent forms such as "1E-05" are left unchanged.
        Dim s As String = val.ToString(Globalization.CultureInfo.InvariantCulture)
        ' Invariant formatting writes exponents as "E-05" or "E+15", never at position 0, so any
        ' string holding an exponent is passed through untouched.
        If (Not s.IndexOf("E") > 0) Then
            ' Invariant formatting always puts a digit before the point, as in "0.5" or "-0.5", so
            ' a point is never at position 0 and the test is greater than 0.
            If (s.LastIndexOf(".") > 0) Then
                Db = s
            Else
                ' A whole number gains the point here; for example, -3 becomes "-3." and 0 becomes
                ' "0.".
                Db = s & "."
            End If
        Else
            Db = s
        End If
    End Function

End Class
