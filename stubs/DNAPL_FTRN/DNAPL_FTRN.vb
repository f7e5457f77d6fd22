' Stand-in for the outside model program DNAPL_FTRN.exe, which cannot be had. It is not the real
' model: it reads the .inp that RamInputFile writes from standard input and writes, in the
' current folder, variables.var, REMChlor.csv, Risk.csv, Discharge.csv and risk.out from it
' with simplified formulas, and a short report on standard output.
Module DNAPL_FTRN
    ''' <summary>
    ''' The value line of each input block, in RamInputFile's order: 0 source, 1 source rate and
    ''' size, 2 transport, 3 zones, 4 periods, 5 oral and 6 inhalation slope factors, 7 yields,
    ''' 8 to 19 the decay rates (component, then zone; one value a period), 20 to 23 x, y, z, t.
    ''' </summary>
    Private blocks As New List(Of Double())

    Private Function Fmt(ByVal value As Double) As String
        Return value.ToString("G6", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' n evenly spaced points from min to max, for the block n, min, max.
    ''' </summary>
    Private Function Grid(ByVal block As Integer) As Double()
        Dim n As Integer = CInt(blocks(block)(0))
        Dim points(n - 1) As Double
        For i As Integer = 0 To n - 1
            points(i) = blocks(block)(1)
            If n > 1 Then points(i) += i * (blocks(block)(2) - blocks(block)(1)) / (n - 1)
        Next
        Return points
    End Function

    ''' <summary>
    ''' Concentrations (ug/L) of the four components and their total at x, y, z and time t. The
    ''' water at x left the source x * retard / vd years earlier; component 1 decays on the way
    ''' with the rate of its zone and period, and each daughter gets its yield of what its parent
    ''' lost. The plume spreads across y and z with the source size and the dispersivities.
    ''' </summary>
    Private Function Concentration(ByVal x As Double, ByVal y As Double, ByVal z As Double, ByVal t As Double) As Double()
        Dim c(4) As Double
        Dim travel As Double = x * blocks(2)(1) / blocks(1)(3)
        Dim leftSource As Double = t - travel
        If leftSource < 0 Then Return c
        Dim start As Double = blocks(0)(0) * 1000000.0 * Math.Exp(-blocks(1)(0) * leftSource)
        If leftSource >= blocks(0)(4) Then start *= 1 - blocks(0)(3)
        Dim zone As Integer = If(x < blocks(3)(0), 0, If(x < blocks(3)(1), 1, 2))
        Dim period As Integer = If(t < blocks(4)(0), 0, If(t < blocks(4)(1), 1, 2))
        Dim sy As Double = blocks(1)(1) / 2 + Math.Sqrt(2 * blocks(2)(6) * x)
        Dim sz As Double = blocks(1)(2) / 2 + Math.Sqrt(2 * blocks(2)(7) * x)
        Dim spread As Double = Math.Exp(-0.5 * (y / sy) ^ 2 - 0.5 * (z / sz) ^ 2)
        For k As Integer = 0 To 3
            c(k) = start * Math.Exp(-blocks(8 + 3 * k + zone)(period) * travel)
            If k < 3 Then start = blocks(7)(k) * (start - c(k))
        Next
        For k As Integer = 0 To 3
            c(k) *= spread
            c(4) += c(k)
        Next
        Return c
    End Function

    ''' <summary>
    ''' Lifetime cancer risk of drinking 2 L a day at 70 kg: mg/L times the oral plus inhalation
    ''' slope factor.
    ''' </summary>
    Private Function Risk(ByVal c() As Double) As Double()
        Dim r(4) As Double
        For k As Integer = 0 To 3
            r(k) = c(k) * 0.001 * 2 / 70 * (blocks(5)(k) + blocks(6)(k))
            r(4) += r(k)
        Next
        Return r
    End Function

    Private Function Row(ByVal separator As String, ByVal lead() As Double, ByVal values() As Double) As String
        Return String.Join(separator, Array.ConvertAll(lead, AddressOf Fmt)) & separator & String.Join(separator, Array.ConvertAll(values, AddressOf Fmt))
    End Function

    Sub Main()
        Dim lines As New List(Of String)
        Dim line As String = Console.In.ReadLine()
        While Not line Is Nothing
            lines.Add(line)
            line = Console.In.ReadLine()
        End While
        For i As Integer = 2 To lines.Count - 1 Step 3
            blocks.Add(Array.ConvertAll(lines(i).Split(","c), Function(s) Double.Parse(s, CultureInfo.InvariantCulture)))
        Next
        Dim xs() As Double = Grid(20), ys() As Double = Grid(21), zs() As Double = Grid(22), ts() As Double = Grid(23)
        Using var As New StreamWriter("variables.var")
            For Each t As Double In ts
                var.WriteLine("T," & Fmt(t))
            Next
            For Each x As Double In xs
                var.WriteLine("X," & Fmt(x))
            Next
            For Each y As Double In ys
                var.WriteLine("Y," & Fmt(y))
            Next
            For Each z As Double In zs
                var.WriteLine("Z," & Fmt(z))
            Next
        End Using
        Dim flow As Double = blocks(1)(3) * blocks(1)(1) * blocks(1)(2) * 0.000001
        Dim peak As Double = 0
        Using conc As New StreamWriter("REMChlor.csv"), riskCsv As New StreamWriter("Risk.csv"), _
            discharge As New StreamWriter("Discharge.csv"), riskOut As New StreamWriter("risk.out")
            conc.WriteLine("t (yr),x (m),y (m),z (m),c1,c2,c3,c4,total (ug/L)")
            riskCsv.WriteLine("t (yr),x (m),y (m),z (m),r1,r2,r3,r4,total")
            discharge.WriteLine("t (yr),x (m),d1,d2,d3,d4,total (kg/yr)")
            For Each t As Double In ts
                For Each z As Double In zs
                    For Each x As Double In xs
                        For Each y As Double In ys
                            Dim c() As Double = Concentration(x, y, z, t)
                            peak = Math.Max(peak, c(4))
                            conc.WriteLine(Row(",", New Double() {t, x, y, z}, c))
                        Next
                    Next
                Next
                riskOut.WriteLine("variables = x y z r1 r2 r3 r4 total")
                riskOut.WriteLine("zone, t= " & Fmt(t).PadLeft(20))
                For Each x As Double In xs
                    For Each y As Double In ys
                        Dim r() As Double = Risk(Concentration(x, y, 0, t))
                        riskCsv.WriteLine(Row(",", New Double() {t, x, y, 0}, r))
                        riskOut.WriteLine(Row(" ", New Double() {x, y, 0}, r))
                    Next
                    Dim d() As Double = Concentration(x, 0, 0, t)
                    For k As Integer = 0 To 4
                        d(k) *= flow
                    Next
                    discharge.WriteLine(Row(",", New Double() {t, x}, d))
                Next
            Next
        End Using
        Console.WriteLine("REMChlor stand-in model (simplified formulas, not the real model)")
        Console.WriteLine(xs.Length & " x, " & ys.Length & " y, " & zs.Length & " z locations at " & ts.Length & " times")
        Console.WriteLine("Highest total concentration: " & Fmt(peak) & " ug/L")
    End Sub
End Module
