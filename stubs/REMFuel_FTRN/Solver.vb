' Stand-in for the model's solver, REMFuel_FTRN.exe, which can't be had here: a plain model of a
' fuel source and its plume, computed from the .inp that RemFuelInputFile.WriteInp writes (read on
' standard input). The source mass is spent by the flow through the source, by the source decay
' and by the removal of the fraction xremove between t1 and t2; its concentration follows the
' mass to the power gamma. The plume at distance x carries the source concentration of the time
' it took to get there, decayed by the rate of its zone and period and spread sideways; a daughter
' forms from the parent's loss by its yield. It writes variables.var, REMFuel.csv and
' Discharge.csv in the current folder and a listing on standard output.

Module Solver
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Private Class Compound
        Public Name As String
        Public Values() As Double   ' czero (g/L), tzeromass (kg), rates (1/yr), retard, yield21, ireact
        Public Parent(2, 2), Daughter(2, 2) As Double   ' (zone, period)
    End Class

    Private lines As New List(Of String)
    Private position As Integer

    ''' <summary>The numbers of the next data line (after a header and a label line).</summary>
    Private Function Block() As Double()
        position += 3
        Dim parts() As String = lines(position).Split(","c)
        Dim result(parts.Length - 1) As Double
        For i As Integer = 0 To parts.Length - 1
            result(i) = Double.Parse(parts(i).Trim(), NumberStyles.Float, Inv)
        Next
        Return result
    End Function

    Private Function Points(ByVal count As Double, ByVal low As Double, ByVal high As Double) As Double()
        Dim n As Integer = Math.Max(1, CInt(count))
        Dim result(n - 1) As Double
        For i As Integer = 0 To n - 1
            result(i) = If(n = 1, low, low + (high - low) * i / (n - 1))
        Next
        Return result
    End Function

    Private Function Erf(ByVal x As Double) As Double
        Dim t As Double = 1 / (1 + 0.3275911 * Math.Abs(x))
        Dim y As Double = 1 - (((((1.061405429 * t - 1.453152027) * t) + 1.421413741) * t - 0.284496736) * t + 0.254829592) * t * Math.Exp(-x * x)
        Return If(x < 0, -y, y)
    End Function

    Private Function Text(ByVal value As Double) As String
        Return value.ToString("0.000E+00", Inv)
    End Function

    Sub Main()
        Dim line As String = Console.In.ReadLine()
        While line IsNot Nothing
            lines.Add(line)
            line = Console.In.ReadLine()
        End While
        position = -1
        Dim g() As Double = Block()          ' gamma, xremove, t1, t2
        Dim s() As Double = Block()          ' ysource, zsource, xsource, vd
        Dim tr() As Double = Block()         ' porosity, sigmav, vmin, vmax, ntubes, alphay, alphaz
        Dim zones() As Double = Block()      ' x1, x2
        Dim periods() As Double = Block()    ' tplume1, tplume2
        Dim xb() As Double = Block(), yb() As Double = Block(), zb() As Double = Block(), tb() As Double = Block()
        Dim count As Integer = CInt(Block()(0))
        Dim compounds As New List(Of Compound)
        For c As Integer = 1 To count
            Dim cp As New Compound
            cp.Name = lines(position + 1).Substring(lines(position + 1).IndexOf("(") + 1).Split(")"c)(0)
            cp.Values = Block()
            If cp.Values(5) >= 0 AndAlso cp.Values(5) <= 2 Then
                For Each rates As Double(,) In New List(Of Double(,)) From {cp.Parent, cp.Daughter}
                    For zone As Integer = 0 To 2
                        Dim r() As Double = Block()
                        For p As Integer = 0 To 2
                            rates(zone, p) = r(p)
                        Next
                    Next
                Next
            End If
            compounds.Add(cp)
        Next

        Dim xs() As Double = Points(xb(0), xb(1), xb(2)), ys() As Double = Points(yb(0), yb(1), yb(2))
        Dim zs() As Double = Points(zb(0), zb(1), zb(2)), ts() As Double = Points(tb(0), tb(1), tb(2))
        Dim vd As Double = s(3), flow As Double = s(3) * s(0) * s(1)
        Console.WriteLine("REMFuel stand-in solver")
        Console.WriteLine(String.Format(Inv, "gamma {0}, xremove {1}, t1 {2}, t2 {3}", g(0), g(1), g(2), g(3)))
        Console.WriteLine(String.Format(Inv, "source {0} x {1} m, Darcy velocity {2} m/yr, flow {3} m3/yr, porosity {4}", s(0), s(1), vd, flow, tr(0)))

        ' Source concentration (g/L) of each compound over time, by steps of dt years.
        Dim dt As Double = Math.Max(ts(ts.Length - 1), 1) / 4000
        Dim source As New List(Of Double())
        For Each cp As Compound In compounds
            Dim steps As Integer = CInt(Math.Ceiling(ts(ts.Length - 1) / dt)) + 1
            Dim conc(steps) As Double
            Dim mass As Double = cp.Values(1), removal As Double = If(g(3) > g(2), -Math.Log(Math.Max(1 - g(1), 0.000001)) / (g(3) - g(2)), 0)
            For i As Integer = 0 To steps
                Dim t As Double = i * dt
                If g(3) <= g(2) AndAlso t >= g(2) AndAlso t - dt < g(2) Then mass *= 1 - g(1)
                conc(i) = If(mass > 0, cp.Values(0) * Math.Pow(mass / cp.Values(1), g(0)), 0)
                Dim loss As Double = flow * conc(i) + cp.Values(2) * mass + If(t >= g(2) AndAlso t < g(3), removal * mass, 0)
                mass = Math.Max(0, mass - loss * dt)
            Next
            source.Add(conc)
            Console.WriteLine(String.Format(Inv, "{0}: czero {1} g/L, mass {2} kg, retardation {3}, reaction type {4}", cp.Name, cp.Values(0), cp.Values(1), cp.Values(3), cp.Values(5)))
        Next

        Using conc As New StreamWriter("REMFuel.csv"), discharge As New StreamWriter("Discharge.csv"), vars As New StreamWriter("variables.var")
            For Each pair As KeyValuePair(Of String, Double()) In New KeyValuePair(Of String, Double())() {
                    New KeyValuePair(Of String, Double())("T", ts), New KeyValuePair(Of String, Double())("X", xs),
                    New KeyValuePair(Of String, Double())("Y", ys), New KeyValuePair(Of String, Double())("Z", zs)}
                For Each v As Double In pair.Value
                    vars.WriteLine(pair.Key & "," & v.ToString("0.000", Inv))
                Next
            Next
            Dim header As String = ""
            For Each cp As Compound In compounds
                header &= "," & cp.Name & "," & cp.Name & "_Daughter"
            Next
            conc.WriteLine("Time,X,Y,Z" & header)
            discharge.WriteLine("Time,X" & header)
            For Each t As Double In ts
                Dim tText As String = t.ToString("0.000", Inv)
                Console.WriteLine("Time " & tText & " years: concentration on the centre line (ug/L)")
                For Each z As Double In zs
                    For Each y As Double In ys
                        For Each x As Double In xs
                            Dim row As String = tText & "," & x.ToString("0.000", Inv) & "," & y.ToString("0.000", Inv) & "," & z.ToString("0.000", Inv)
                            Dim flux As String = tText & "," & x.ToString("0.000", Inv)
                            For c As Integer = 0 To compounds.Count - 1
                                Dim cp As Compound = compounds(c)
                                Dim travel As Double = x * cp.Values(3) * tr(0) / vd
                                Dim zone As Integer = If(x < zones(0), 0, If(x < zones(1), 1, 2))
                                Dim period As Integer = If(t < periods(0), 0, If(t < periods(1), 1, 2))
                                Dim start As Double = If(t - travel < 0, 0, source(c)(CInt(Math.Floor((t - travel) / dt))))
                                Dim parent As Double, daughter As Double = 0
                                Select Case CInt(cp.Values(5))
                                    Case 0 ' zero order, mg/L/day
                                        parent = Math.Max(0, start - cp.Parent(zone, period) * 365.25 / 1000 * travel)
                                    Case 1 ' first order, 1/yr
                                        parent = start * Math.Exp(-cp.Parent(zone, period) * travel)
                                        daughter = cp.Values(4) * (start - parent) * Math.Exp(-cp.Daughter(zone, period) * travel / 2)
                                    Case Else ' Monod: half-saturation (mg/L) and maximum utilization rate (mg/L/day)
                                        Dim mg As Double = start * 1000
                                        For i As Integer = 1 To 100
                                            mg = Math.Max(0, mg - cp.Daughter(zone, period) * 365.25 * mg / (cp.Parent(zone, period) + mg + 0.000000001) * travel / 100)
                                        Next
                                        parent = mg / 1000
                                End Select
                                Dim spread As Double = 1
                                If x > 0 Then
                                    Dim wy As Double = 2 * Math.Sqrt(tr(5) * x), wz As Double = 2 * Math.Sqrt(tr(6) * x)
                                    spread = (Erf((y + s(0) / 2) / wy) - Erf((y - s(0) / 2) / wy)) / 2 * (Erf((z + s(1)) / wz) - Erf((z - s(1)) / wz)) / 2
                                End If
                                row &= "," & Text(parent * spread * 1000000.0) & "," & Text(daughter * spread * 1000000.0)
                                flux &= "," & Text(parent * flow) & "," & Text(daughter * flow)
                            Next
                            conc.WriteLine(row & ",")
                            If y = ys(0) AndAlso z = zs(0) Then discharge.WriteLine(flux & ",")
                            If y = ys(ys.Length \ 2) AndAlso z = zs(0) Then Console.WriteLine("  " & row)
                        Next
                    Next
                Next
            Next
        End Using
    End Sub
End Module
