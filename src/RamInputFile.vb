Imports System.IO
''' <summary>
''' Writes the model's text input file. Each block has three lines: a header, a label line and a
''' comma-separated value line. The order of blocks and values carries the meaning, and the labels
''' only name each position.
''' </summary>
Public Class RamInputFile

    Public Sub New()

    End Sub

    Public Sub WriteInp(ByVal data As DataSet, ByVal fileName As String)
        ' Table 0 row 0 holds scalar parameters, table 1 holds decay rate rows and table 2 row 0
        ' holds the output grid and times.
        Dim params As DataRow = data.Tables(0).Rows(0)

        ' The lines are gathered in memory and the file is written once at the end, so a missing
        ' column or a DBNull value that throws mid-way leaves no partial file and no open handle.
        Dim oWrite As New StringWriter()

        oWrite.WriteLine("***source zone parameters")

        'Add data into the test document
        oWrite.WriteLine("czero (g/l), tzeromass (kg), gamma, xremove, t1, t2")
        ' Each item is converted to Double on the way into Db, so a DBNull cell throws here.
        oWrite.WriteLine( _
            Db(params.Item("czero")) & ", " & _
            Db(params.Item("tzeromass")) & ", " & _
            Db(params.Item("gamma")) & ", " & _
            Db(params.Item("xremove")) & ", " & _
            Db(params.Item("t1")) & ", " & _
            Db(params.Item("t2")) _
        )


        'Add data into the test document
        oWrite.WriteLine("***source zone parameters")
        oWrite.WriteLine("rates (1/yr), ysource (m), zsource (m), vd (m/yr)")
        oWrite.WriteLine( _
            Db(params.Item("rates")) & ", " & _
            Db(params.Item("ysource")) & ", " & _
            Db(params.Item("zsource")) & ", " & _
            Db(params.Item("vd")) _
        )


        'Add data into the test document
        oWrite.WriteLine("***transport and streamtube velocity parameters")
        oWrite.WriteLine("porosity, retard, sigmav, vmin, vmax, ntubes, alphay (m), alphaz (m)")
        ' ntubes is a count, so CStr writes it without the trailing dot that Db adds to reals.
        oWrite.WriteLine( _
            Db(params.Item("porosity")) & ", " & _
            Db(params.Item("retard")) & ", " & _
            Db(params.Item("sigmav")) & ", " & _
            Db(params.Item("vmin")) & ", " & _
            Db(params.Item("vmax")) & ", " & _
            CStr(params.Item("ntubes")) & ", " & _
            Db(params.Item("alphay")) & ", " & _
            Db(params.Item("alphaz")) _
        )

        'Add data into the test document
        oWrite.WriteLine("***distance to end of zone 1 and zone 2 for plume remediation")
        oWrite.WriteLine("x1, x2 (m)")
        oWrite.WriteLine( _
            Db(params.Item("distZoneX1")) & ", " & _
            Db(params.Item("distZoneX2")) _
        )

        'Add data into the test document
        oWrite.WriteLine("***length of period 1 and period 2 for plume remediation")
        oWrite.WriteLine("tplume1, tplume2 (yr)")
        oWrite.WriteLine( _
            Db(params.Item("tPlume1")) & ", " & _
            Db(params.Item("tPlume2")) _
        )

        'Add data into the test document
        oWrite.WriteLine("***lifetime cancer risk oral slope factors, per (mg/kg) per day")
        oWrite.WriteLine("slopef(1), slopef(2), slopef(3), slopef(4)")
        oWrite.WriteLine( _
            Db(params.Item("slopef1")) & ", " & _
            Db(params.Item("slopef2")) & ", " & _
            Db(params.Item("slopef3")) & ", " & _
            Db(params.Item("slopef4")) _
        )

        'Add data into the test document
        oWrite.WriteLine("***lifetime cancer risk inhalation slope factors, per (mg/kg) per day")
        oWrite.WriteLine("slopef(1), slopef(2), slopef(3), slopef(4)")
        ' These are the inhalation factors; the columns end in 1 while the label line matches the
        ' oral block.
        oWrite.WriteLine( _
            Db(params.Item("slopef11")) & ", " & _
            Db(params.Item("slopef21")) & ", " & _
            Db(params.Item("slopef31")) & ", " & _
            Db(params.Item("slopef41")) _
        )

        'Add data into the test document
        oWrite.WriteLine("***yield coefficients for chain reactions")
        oWrite.WriteLine("yield21, yield32, yield43")
        oWrite.WriteLine( _
            Db(params.Item("yield21")) & ", " & _
            Db(params.Item("yield32")) & ", " & _
            Db(params.Item("yield43")) _
        )

        '***COMPONENT 1***
        'Add data into the test document
        oWrite.WriteLine("**11COMPONENT 1 plume decay rate constants in zone 1 for 3 time periods **111**")
        oWrite.WriteLine("ratep(1,1,1), ratep(1,1,2), ratep(1,1,3) (1/yr)")
        ' ratep(c,z,p) means component c, zone z, period p. There are 4 components × 3 zones × 3
        ' periods, giving 36 rate values in all.
        oWrite.WriteLine( _
            Db(findRate(data, "C1", 1, 1)) & ", " & _
            Db(findRate(data, "C1", 1, 2)) & ", " & _
            Db(findRate(data, "C1", 1, 3)) _
        )

        'Add data into the test document
        oWrite.WriteLine("***COMPONENT 1 plume decay rate constants in zone 2 for 3 time periods")
        oWrite.WriteLine("ratep(1,2,1), ratep(1,2,2), ratep(1,2,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C1", 2, 1)) & ", " & _
            Db(findRate(data, "C1", 2, 2)) & ", " & _
            Db(findRate(data, "C1", 2, 3)) _
        )

        'Add data into the test document
        oWrite.WriteLine("***COMPONENT 1 plume decay rate constants in zone 3 for 3 time periods")
        oWrite.WriteLine("ratep(1,3,1), ratep(1,3,2), ratep(1,3,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C1", 3, 1)) & ", " & _
            Db(findRate(data, "C1", 3, 2)) & ", " & _
            Db(findRate(data, "C1", 3, 3)) _
        )

        '***COMPONENT 2***
        'Add data into the test document
        oWrite.WriteLine("**22COMPONENT 2 plume decay rate constants in zone 1 for 3 time periods **222**")
        oWrite.WriteLine("ratep(2,1,1), ratep(2,1,2), ratep(2,1,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C2", 1, 1)) & ", " & _
            Db(findRate(data, "C2", 1, 2)) & ", " & _
            Db(findRate(data, "C2", 1, 3)) _
        )

        'Add data into the test document
        oWrite.WriteLine("***COMPONENT 2 plume decay rate constants in zone 2 for 3 time periods")
        oWrite.WriteLine("ratep(2,2,1), ratep(2,2,2), ratep(2,2,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C2", 2, 1)) & ", " & _
            Db(findRate(data, "C2", 2, 2)) & ", " & _
            Db(findRate(data, "C2", 2, 3)) _
        )

        'Add data into the test document
        oWrite.WriteLine("***COMPONENT 2 plume decay rate constants in zone 3 for 3 time periods")
        oWrite.WriteLine("ratep(2,3,1), ratep(2,3,2), ratep(2,3,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C2", 3, 1)) & ", " & _
            Db(findRate(data, "C2", 3, 2)) & ", " & _
            Db(findRate(data, "C2", 3, 3)) _
        )

        '***COMPONENT 3***
        'Add data into the test document
        oWrite.WriteLine("**33COMPONENT 3 plume decay rate constants in zone 1 for 3 time periods **333**")
        oWrite.WriteLine("ratep(3,1,1), ratep(3,1,2), ratep(3,1,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C3", 1, 1)) & ", " & _
            Db(findRate(data, "C3", 1, 2)) & ", " & _
            Db(findRate(data, "C3", 1, 3)) _
        )

        'Add data into the test document
        oWrite.WriteLine("***COMPONENT 3 plume decay rate constants in zone 2 for 3 time periods")
        oWrite.WriteLine("ratep(3,2,1), ratep(3,2,2), ratep(3,2,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C3", 2, 1)) & ", " & _
            Db(findRate(data, "C3", 2, 2)) & ", " & _
            Db(findRate(data, "C3", 2, 3)) _
        )

        'Add data into the test document
        oWrite.WriteLine("***COMPONENT 3 plume decay rate constants in zone 3 for 3 time periods")
        oWrite.WriteLine("ratep(3,3,1), ratep(3,3,2), ratep(3,3,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C3", 3, 1)) & ", " & _
            Db(findRate(data, "C3", 3, 2)) & ", " & _
            Db(findRate(data, "C3", 3, 3)) _
        )

        '***COMPONENT 4***
        'Add data into the test document
        oWrite.WriteLine("**44COMPONENT 4 plume decay rate constants in zone 1 for 3 time periods **444**")
        oWrite.WriteLine("ratep(4,1,1), ratep(4,1,2), ratep(4,1,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C4", 1, 1)) & ", " & _
            Db(findRate(data, "C4", 1, 2)) & ", " & _
            Db(findRate(data, "C4", 1, 3)) _
        )

        'Add data into the test document
        oWrite.WriteLine("***COMPONENT 4 plume decay rate constants in zone 2 for 3 time periods")
        oWrite.WriteLine("ratep(4,2,1), ratep(4,2,2), ratep(4,2,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C4", 2, 1)) & ", " & _
            Db(findRate(data, "C4", 2, 2)) & ", " & _
            Db(findRate(data, "C4", 2, 3)) _
        )

        'Add data into the test document
        oWrite.WriteLine("***COMPONENT 4 plume decay rate constants in zone 3 for 3 time periods")
        oWrite.WriteLine("ratep(4,3,1), ratep(4,3,2), ratep(4,3,3) (1/yr)")
        oWrite.WriteLine( _
            Db(findRate(data, "C4", 3, 1)) & ", " & _
            Db(findRate(data, "C4", 3, 2)) & ", " & _
            Db(findRate(data, "C4", 3, 3)) _
        )

        '***CONC***
        Dim concParams As DataRow = data.Tables(2).Rows(0)

        'Add data into the test document
        oWrite.WriteLine("***x-direction locations")
        oWrite.WriteLine("nx, xmin (m), xmax (m)")
        oWrite.WriteLine( _
            CStr(concParams.Item("nx")) & ", " & _
            Db(concParams.Item("xMin")) & ", " & _
            Db(concParams.Item("xMax")) _
        )

        'Add data into the test document
        oWrite.WriteLine("***y-direction locations")
        oWrite.WriteLine("ny, ymin (m), ymax (m)")
        oWrite.WriteLine( _
            CStr(concParams.Item("ny")) & ", " & _
            Db(concParams.Item("yMin")) & ", " & _
            Db(concParams.Item("yMax")) _
        )

        'Add data into the test document
        oWrite.WriteLine("***z-direction locations")
        oWrite.WriteLine("nz, zmin (m), zmax (m)")
        oWrite.WriteLine( _
            CStr(concParams.Item("nz")) & ", " & _
            Db(concParams.Item("zMin")) & ", " & _
            Db(concParams.Item("zMax")) _
        )

        'Add data into the test document
        oWrite.WriteLine("***times")
        oWrite.WriteLine("nt, tmin, tmax")
        oWrite.WriteLine( _
            CStr(concParams.Item("nt")) & ", " & _
            Db(concParams.Item("tMin")) & ", " & _
            Db(concParams.Item("tMax")) _
        )

        ' WriteAllText creates or overwrites the file.
        File.WriteAllText(fileName, oWrite.ToString())
        oWrite.Close()
    End Sub

    ''' <summary>
    ''' The first row matching component, zone and period wins. With no match, the loop ends and the
    ''' function returns 0.
    ''' </summary>
    Public Function findRate(ByVal data As DataSet, ByVal com As String, ByVal zone As Integer, ByVal period As Integer) As Double
        For Each dRow As DataRow In data.Tables(1).Rows
            If dRow.Item("Component") = com And _
                dRow.Item("Zone") = zone And _
                dRow.Item("TimePeriod") = period Then
                Return CDbl(dRow.Item("RateConstant"))
            End If
        Next
    End Function

    ''' <summary>
    ''' Formats a real so it always carries a decimal point or an exponent. For example, 12 gives
    ''' "12.", 2.5 gives "2.5" and 0.00001 gives "1E-05", whatever the user's culture, as the model
    ''' reads a point and commas separate the values.
    ''' </summary>
    Public Function Db(ByVal val As Double) As String
        Dim strVal As String = val.ToString(Globalization.CultureInfo.InvariantCulture)

        ' Exponent form already reads as a real, so it is returned unchanged.
        If strVal.IndexOf("E") > 0 Then
            Return strVal
        End If

        ' A dot is never the first character here; "0.5" has its dot at index 1, which is greater
        ' than 0.
        If strVal.LastIndexOf(".") > 0 Then
            Return strVal
        Else
            Return strVal & "."
        End If
    End Function
End Class
