' Converts SWMM outlet-flow results into per-year load files and prepares SWMM inputs.
' ImportSWMM_File loads the flow text into the table OutletFlow plus a suffix. GenFiles then joins
' that table with a sediment and precipitation table, sums daily loads into tblAgroLoads plus the
' same suffix, and writes one fixed-width file per year, so the import must run first with that
' suffix. RunPestApp writes application time series by checking rainfall around each date, and
' UpdateInpWashoff rewrites buildup and washoff coefficients in an .inp file. The writers share VB
' file number 1 (RunPestApp also uses 2), so each closes it before another opens it.
Imports System.Data.OleDb
Imports System.IO

Module SWMM2AGRO_Functions
    ''' <summary>
    ''' Looks only at user tables, since the restriction array filters on TABLE_TYPE "TABLE", and
    ''' compares column 2 of each schema row (TABLE_NAME) with strTable. The connection is opened if
    ''' closed and left open. Any error shows a message and returns False, which reads the same as a
    ''' missing table.
    ''' </summary>
    Public Function AccessTableExists2(ByRef cn As OleDbConnection, ByRef strTable As String) As Boolean
        Try
            If cn.State = ConnectionState.Closed Then
                cn.Open()
            End If
            Dim schemaTable As DataTable = cn.GetOleDbSchemaTable(OleDb.OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
            Dim i As Integer
            For i = 0 To schemaTable.Rows.Count - 1
                If schemaTable.Rows(i)(2) = strTable Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Right-justifies sString in a field of lColumnSize characters. A longer value widens the
    ''' field to its length plus one, so columns stay separated: "12345" with size 3 becomes "
    ''' 12345" rather than being cut. Any error returns an empty string.
    ''' </summary>
    Public Function StringRight(ByVal sString As String, ByVal lColumnSize As Integer) As String
        Try
            If Len(sString) > lColumnSize Then
                lColumnSize = Len(sString) + 1
            End If
            StringRight = RSet(sString, lColumnSize)
        Catch ex As Exception
            StringRight = ""
        End Try
    End Function
    ''' <summary>
    ''' Copies OutletFlow.txt, minus its first valHeadLines lines, to OutletFlowImport.txt. The Jet
    ''' text driver then copies that file into OutletFlow plus strSuffix inside strDatabase, sorted
    ''' by time. strTextFilePath is joined directly to file names, so it must end in a separator; it
    ''' is also the text driver's Data Source folder. Errors are shown, not rethrown.
    ''' </summary>
    Public Sub ImportSWMM_File(ByVal strTextFilePath As String, ByVal strDatabase As String, ByRef cn As OleDbConnection, ByVal valHeadLines As Integer, ByVal strSuffix As String)
        Dim strSQL As String
        Try
            'copy only values from specified time to end of file to new file
            Dim Lines() As String = System.IO.File.ReadAllLines(strTextFilePath & "OutletFlow.txt")
            If System.IO.File.Exists(strTextFilePath & "OutletFlowImport.txt") Then
                System.IO.File.Delete(strTextFilePath & "OutletFlowImport.txt")
            End If
            Using writer As StreamWriter = New StreamWriter(strTextFilePath & "OutletFlowImport.txt")
                Dim i As Integer
                For i = valHeadLines To Lines.Length - 1
                    writer.WriteLine(Lines(i))
                Next
            End Using

            If cn.State = ConnectionState.Closed Then
                cn.Open()
            End If
            Dim cmd As OleDbCommand
            ' The old table is dropped first because SELECT ... INTO fails when the destination
            ' table already exists.
            If AccessTableExists2(cn, "OutletFlow" & strSuffix) Then
                strSQL = "DROP TABLE OutletFlow" & strSuffix & ";"
                cmd = New OleDbCommand(strSQL, cn)
                cmd.CommandTimeout = 30
                cmd.ExecuteNonQuery()
            End If
            ' HDR=NO with FMT=Fixed means no header row names the columns. The Year, Month, Day,
            ' Hour and Min names in the ORDER BY must therefore come from the text driver's
            ' schema.ini layout for this folder.
            Dim txtDB As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strTextFilePath & ";Extended Properties='text;HDR=NO;FMT=Fixed'")
            txtDB.Open()


            ' The IN clause writes into the Access file while reading through the text connection,
            ' so cn is used only for the drop.
            strSQL = "SELECT * INTO OutletFlow" & strSuffix & " IN '" & strDatabase & "' FROM OutletFlowImport.txt ORDER BY Year ASC, Month ASC, Day ASC, Hour ASC, Min ASC;"
            cmd = New OleDbCommand(strSQL, txtDB)
            cmd.ExecuteNonQuery()
            txtDB.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Builds tblAgroLoads plus strSuffix from the imported flow, then writes one file per year
    ''' under strP2EOutPath, each starting with a copy of ExamsHeader.txt. valTS is multiplied by 60
    ''' to give seconds per record, and valArea is in hectares. Returns True once every row is
    ''' written. A failure while writing returns False after a message, but errors in the SQL stage
    ''' are not caught here.
    ''' </summary>
    Public Function GenFiles(ByRef cn As OleDbConnection, ByVal strSuffix As String, ByVal valTS As Integer, ByVal valArea As Double, _
                    ByVal valStartYr As Integer, ByVal strPreSedTable As String, ByVal strP2EOutPath As String) As Boolean
        
        Dim da As OleDbDataAdapter
        Dim cmd As OleDbCommand
        Dim i As Integer = 0
        Dim j As Integer

        Dim strFilePath As String
        Dim strSQL As String
        i = 0

        If AccessTableExists2(cn, "tblAgroLoads" & strSuffix) Then
            strSQL = "DROP TABLE tblAgroLoads" & strSuffix & ";"
            cmd = New OleDbCommand(strSQL, cn)
            cmd.CommandTimeout = 30
            cmd.ExecuteNonQuery()
        End If

        ' Flow_cm treats Flow as cubic feet per second. It divides by 35.315 to get m³/s,
        ' multiplies by the step seconds and by 1,000,000 cm³ per m³, then divides by the area in
        ' cm². Example: 35.315 for a 15-minute step on 1 ha gives 1 × 900 × 1,000,000 /
        ' 100,000,000 = 9 cm. Pesticide mass uses 28.317 litres per cubic foot; 0.99 of it goes to
        ' sediment and 0.01 to runoff. Output years are shifted back by 20.
        strSQL = "SELECT [OutletFlow].[Year]-20 AS [Year], OutletFlow.Month, OutletFlow.Day, Sum((([Flow]/35.315)*(60*TS)*1000000)/Area) AS Flow_cm, " & _
            "Sum((([Chem]*([Flow]*28.317)*(60*TS))/1000000)/Area) AS PestTot_g_cm2, 0.99 AS Pest_Sed_Pct, tblSedTs.Sed_g_l AS Sed_g_l, " & _
            "Sum((([Chem]*([Flow]*28.317)*(60*TS))/1000000)/Area)*(1-[Pest_Sed_Pct]) AS PestRo_g_cm2, " & _
            "Sum((([Sed_g_l]/1000000)*1000)*(([Flow]/35.315)*(60*TS))/Ar_ha) AS Sed_t_ha, " & _
            "Sum((([Chem]*([Flow]*28.317)*(60*TS))/1000000)/Area)*([Pest_Sed_Pct]) AS PestSed_g_cm2, " & _
            "tblSedTs.Precip_cm AS PCP_cm " & _
            "INTO tblAgroLoads " & _
            "FROM OutletFlow INNER JOIN tblSedTs ON (OutletFlow.Day = tblSedTs.Day) AND (OutletFlow.Month = tblSedTs.Month) AND (OutletFlow.Year = tblSedTs.Year) " & _
            "GROUP BY [OutletFlow].[Year]-20, OutletFlow.Month, OutletFlow.Day, 0.99, tblSedTs.Sed_g_l, tblSedTs.Precip_cm " & _
            "ORDER BY [OutletFlow].[Year]-20, OutletFlow.Month, OutletFlow.Day;"
        ' The fourth argument of Replace is a start position, not a count, so each call replaces
        ' every occurrence. This turns the template tokens into the suffixed tables, the sediment
        ' table name, the step length and the area. Area becomes 100000000 × valArea, converting
        ' hectares to cm², while Ar_ha stays in hectares for Sed_t_ha.
        strSQL = Replace(strSQL, "OutletFlow", "OutletFlow" & strSuffix, 1)
        strSQL = Replace(strSQL, "tblAgroLoads", "tblAgroLoads" & strSuffix, 1)
        strSQL = Replace(strSQL, "tblSedTs", strPreSedTable, 1)
        strSQL = Replace(strSQL, "*TS", "* " & valTS, 1)
        strSQL = Replace(strSQL, "Area", "(100000000 * " & valArea & ")", 1)
        strSQL = Replace(strSQL, "Ar_ha", valArea, 1)
        cmd = New OleDbCommand(strSQL, cn)
        cmd.CommandTimeout = 30
        cmd.ExecuteNonQuery()

        cn.Close()
        cn.Open()
        Dim sSql As String = "SELECT * FROM tblAgroLoads" & strSuffix & " ORDER BY Year, Month, Day;"
        cmd = New OleDbCommand(sSql, cn)
        cmd.CommandTimeout = 30
        da = New OleDbDataAdapter
        da.SelectCommand = cmd

        Dim dt As New DataTable
        da.Fill(dt)
        Dim intYear As Integer
        Dim strT As String

        Dim strTT As String
        Try
            ' Rows come sorted by year, so each year forms one block. i holds the year of the open
            ' file and starts at 0, so the first row opens a file.
            For j = 0 To dt.Rows.Count - 1
                intYear = dt.Rows(j)("Year")
                If intYear <> i Then
                    i = intYear

                    ' The previous year's file is closed before number 1 is reused; the first row
                    ' has nothing to close.
                    If j <> 0 Then
                        FileClose(1)
                    End If

                    'FileOpen - open a new file
                    strFilePath = strP2EOutPath & "\P2E-C1.D" & Right(i, 2)
                    FileCopy(strP2EOutPath & "\ExamsHeader.txt", strFilePath)

                    FileOpen(1, strFilePath, OpenMode.Append)

                    'Need to write line 2 of header file: (Area in ha)
                    strTT = StringRight(Format(valArea, "0.000"), 18) & StringRight(Format(i, "0"), 11) & StringRight(Format(1, "0"), 11)
                    PrintLine(1, strTT)

                    'Need to write line 3 of header file: (Total of 36 spaces to next Number)
                    strTT = "  1  2     0.00001     0.9500     0.0001"
                    PrintLine(1, strTT)
                End If
                strT = ""
                ' Each daily line is fixed-width: month and day take 3 columns each, flow takes
                ' 12, and runoff pesticide, sediment, sediment pesticide and precipitation take 11
                ' each. Values use "0.0000E+00", so month 4, day 15 gives "  4 15" and 0.0123
                ' becomes "1.2300E-02".
                strT = StringRight(Format(dt.Rows(j)("Month"), "0"), 3) & StringRight(Format(dt.Rows(j)("Day"), "0"), 3)
                strT = strT & StringRight(Format(dt.Rows(j)("Flow_cm"), "0.0000E+00"), 12) & StringRight(Format(dt.Rows(j)("PestRo_g_cm2"), "0.0000E+00"), 11)
                strT = strT & StringRight(Format(dt.Rows(j)("Sed_t_ha"), "0.0000E+00"), 11) & StringRight(Format(dt.Rows(j)("PestSed_g_cm2"), "0.0000E+00"), 11) & StringRight(Format(dt.Rows(j)("PCP_cm"), "0.0000E+00"), 11)
                PrintLine(1, strT)
            Next

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            FileClose(1)
            Return False
        End Try
        FileClose(1)
        Return True 'success!

    End Function
    ''' <summary>
    ''' Opens a fixed workbook path in a hidden Excel instance and writes the first row of pChemRow
    ''' into row 2 of the "Chemical" sheet at fixed columns. Only pChemRow(0) is read, so the array
    ''' needs at least one row. On failure it shows the message, quits Excel and returns False.
    ''' </summary>
    Public Function PokeAgroExcel(ByRef pChemRow() As DataRow) As Boolean
        Dim ObjExcel As Microsoft.Office.Interop.Excel.Application = Nothing
        Try
            Dim ObjWorkBook As Microsoft.Office.Interop.Excel.Workbook
            Dim ObjWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
            ' The CLSID is resolved to a COM type, instantiated through Activator and cast to the
            ' Excel Application interface.
            Dim GUIDType As System.Type = System.Type.GetTypeFromCLSID(New Guid("00024500-0000-0000-C000-000000000046"))

            ObjExcel = CType(Activator.CreateInstance(GUIDType), Microsoft.Office.Interop.Excel.Application)

            'Initialising Excel
            ObjExcel.Visible = False
            'Opening the workbook
            ObjWorkBook = ObjExcel.Workbooks.Open(Filename:="C:\Models\SWMM_AGRO\Application\CEMC_SFU_AGRO_2014_1.1.xls")
            'Getting the chemical worksheet

            ObjWorkSheet = ObjWorkBook.Worksheets.Item("Chemical")
            'you can now access Excel cells by their Row and Column indexes.
            ObjWorkSheet.Cells(2, 18) = pChemRow(0).Item("ChemName")
            ObjWorkSheet.Cells(2, 19) = pChemRow(0).Item("Type")
            ObjWorkSheet.Cells(2, 20) = pChemRow(0).Item("PropTemperature")
            ObjWorkSheet.Cells(2, 21) = pChemRow(0).Item("MolMass")
            ObjWorkSheet.Cells(2, 22) = pChemRow(0).Item("MeltingPoint")
            ObjWorkSheet.Cells(2, 23) = pChemRow(0).Item("Solubility")
            ObjWorkSheet.Cells(2, 24) = pChemRow(0).Item("VaporPressure")
            ObjWorkSheet.Cells(2, 26) = pChemRow(0).Item("LKOW")
            ObjWorkSheet.Cells(2, 30) = pChemRow(0).Item("HL_Water")
            ObjWorkSheet.Cells(2, 31) = pChemRow(0).Item("HL_Sed")
            ObjWorkSheet.Cells(2, 38) = pChemRow(0).Item("Koc")

            ' need to close Excel book
            ObjWorkBook.Close(True)
            ObjExcel.Quit()
            releaseObject(ObjExcel)
            releaseObject(ObjWorkBook)
            releaseObject(ObjWorkSheet)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
            ' Excel started before the error is quit, so no hidden instance is left running.
            If ObjExcel IsNot Nothing Then
                ObjExcel.Quit()
                releaseObject(ObjExcel)
            End If
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Releases the runtime wrapper's COM reference and forces a garbage collection. Errors from
    ''' ReleaseComObject are swallowed.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
    ''' <summary>
    ''' Left-justified counterpart of StringRight: it pads with trailing spaces, and a longer value
    ''' widens to its length plus one, so "Landuse" in 5 columns becomes "Landuse ".
    ''' </summary>
    Public Function StringLeft(ByVal sString As String, ByVal lColumnSize As Integer) As String
        Try
            If Len(sString) > lColumnSize Then
                lColumnSize = Len(sString) + 1
            End If
            StringLeft = LSet(sString, lColumnSize)
        Catch ex As Exception
            StringLeft = ""
        End Try
    End Function
    ''' <summary>
    ''' Scans backwards for the last backslash in the trimmed, dequoted path and returns what
    ''' follows it, or "" when the path ends in a backslash. bNoExtension drops only a
    ''' three-character extension: "C:\run\model.inp" gives "model" and ".inp" gives "", while
    ''' "data.json" is unchanged.
    ''' </summary>
    Public Function FileName(ByVal sFilePath As String, Optional ByRef bNoExtension As Boolean = False) As String

        'returns the filename (not the path) of a full path
        'If a period is found three letters from the end bNoExtentsion will
        'remove it and the next three letters to give the filename without extension
        Dim i As Short
        Dim lEndChar As Short
        Dim sCharacter As String

        sFilePath = RemoveQuotes(sFilePath)
        i = Len(sFilePath)
        While (i >= 1) 'i>=1 ensures that start of string is found
            sCharacter = Mid(sFilePath, i, 1)
            If sCharacter = "\" Then Exit While
            i = i - 1
        End While

        ' i is 0 when the path has no backslash, so lEndChar is 1 and the whole string is the
        ' name.
        lEndChar = i + 1

        'return filename, starting at character lEndChar and continuing to end of string
        If lEndChar - 1 = Len(sFilePath) Then
            FileName = ""
        Else
            FileName = Mid(sFilePath, lEndChar)
        End If
        If bNoExtension Then
            If Len(FileName) > 3 Then
                If (Mid$(FileName, Len(FileName) - 3, 1) = ".") Then
                    If Len(FileName) > 4 Then
                        FileName = Mid(FileName, 1, Len(FileName) - 4)
                    Else
                        FileName = ""
                    End If
                End If
            End If
        End If
    End Function
    Public Function FileDir(ByRef sPath As String) As String
        'FileDir - returns the drive and directory of a file
        '
        'Returns C:\Temp for "c:\temp\genark.mdb"
        'Recognizes when file is in root. Returns C:\ for "C:\genark.mdb"
        'For path-less filenames, returns ""

        Dim sCharacter As String
        Dim i As Short

        Try

            'end character should be '\'
            i = Len(sPath)

            While (i >= 1)
                sCharacter = Mid(sPath, i, 1)
                If sCharacter = "\" Then Exit While
                i = i - 1
            End While

            ' A backslash at position 3, the drive root, is kept. A single leading backslash, as
            ' in "\file.txt", sets i to 1 and returns "". Forward slashes are not separators, so
            ' "C:/temp/a.mdb" also returns "".
            If i = 3 Then
                FileDir = Mid(sPath, 1, 3)
            ElseIf i > 1 Then
                FileDir = Mid(sPath, 1, i - 1)
            Else
                FileDir = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "SWMM0-AGRO")
            FileDir = ""
        End Try
    End Function
    ''' <summary>
    ''' Trims, then removes at most one quote character, double or single, from each end; the two
    ''' ends are checked separately. Because of this, a double quote at one end and a single quote
    ''' at the other are both removed. A string of exactly two quotes becomes "". The result is not
    ''' trimmed again, so spaces just inside the quotes remain.
    ''' </summary>
    Public Function RemoveQuotes(ByVal sTempExp) As String
        'removes quotes from string, as well as spaces on ends
        sTempExp = Trim(sTempExp)
        RemoveQuotes = sTempExp

        If sTempExp <> Chr(34) And sTempExp <> Chr(39) Then 'if they are not equal to just 1 quote
            If Left(Trim(sTempExp), 1) = Chr(34) Or Left(Trim(sTempExp), 1) = Chr(39) Or Right(Trim(sTempExp), 1) = Chr(34) Or Right(Trim(sTempExp), 1) = Chr(39) Then
                If Left(Trim(sTempExp), 1) = Chr(34) Or Left(Trim(sTempExp), 1) = Chr(39) Then
                    sTempExp = Mid(sTempExp, 2)
                End If
                If Right(Trim(sTempExp), 1) = Chr(34) Or Right(Trim(sTempExp), 1) = Chr(39) Then
                    sTempExp = Mid(sTempExp, 1, Len(sTempExp) - 1)
                End If
                RemoveQuotes = sTempExp
            Else
                RemoveQuotes = sTempExp
            End If
        Else
            RemoveQuotes = ""
        End If
    End Function
    ''' <summary>
    ''' For every .txt file in strFolderName, renames it with _Zeros.txt and rewrites the original
    ''' name with only the lines whose last space-separated field is above zero under Val. The file
    ''' list is taken before the loop, so renamed copies are not revisited in this call. File.Move
    ''' does not overwrite, so an existing _Zeros file of the same name throws, uncaught. Replace
    ''' changes every ".txt" in the whole path.
    ''' </summary>
    Public Sub WriteNonZeroLines(ByVal strFolderName As String)
        For Each currentFile As String In Directory.GetFiles(strFolderName, "*.txt")
            File.Move(currentFile, Replace(currentFile, ".txt", "_Zeros.txt"))

            Dim lines() As String = File.ReadAllLines(Replace(currentFile, ".txt", "_Zeros.txt"))

            Using writer As StreamWriter = New StreamWriter(currentFile)
                Dim value As String
                Dim sSplit() As String
                Dim i As Integer
                For i = 0 To lines.Length - 1
                    value = lines(i)
                    sSplit = value.Split(" ")
                    ' Splitting on single spaces gives a line ending in a space an empty last
                    ' field. Val reads that, like any non-numeric text, as 0, so the line is
                    ' dropped.
                    If Val(sSplit(sSplit.Length - 1)) > 0 Then
                        writer.WriteLine(lines(i))
                    End If
                Next
            End Using
        Next
    End Sub
    ''' <summary>
    ''' Reads the whole rain table to find the first and last year, then writes one application file
    ''' for each of intNumTS series. For each year and date, it moves forward a day at a time until
    ''' the rain window passes. It then writes three lines with the rate times 24 at the middle
    ''' hour. Series 1 to 3 insert _B, _C or _D before ".dat"; later series reuse the base name.
    ''' </summary>
    Public Sub RunPestApp(strRainDB As String, strRainTable As String, valAppRate As Double, intCAMethod As Integer, intAppHr As Integer, intNumApps As Integer, _
                          intNumTS As Integer, intTsInt As Integer, strAppDates() As String, strOutFile As String, Optional ByVal valPreMax As Double = 0, Optional ByVal valDryDays As Integer = 2)
        'HR = 6, DAY + 2, DAY + 2
        'COMMENTS: SWMM has a 1 hour nonadjustable offset inherent in the model that is applied to all "result" times as such to 
        'force application on a dynamic basis a 6 HR forward offset is needed, 5 hours would put the step in the previous time step.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strRainDB)
        cn.Open()
        Dim cmd As OleDbCommand
        Dim sSql As String = "SELECT * FROM " & strRainTable & " ORDER BY Year, Month, Day, Hr, Min;"
        cmd = New OleDbCommand(sSql, cn)
        cmd.CommandTimeout = 30
        Dim da As New OleDbDataAdapter
        da.SelectCommand = cmd
        Dim dt As New DataTable
        da.Fill(dt)
        ' The connection is closed here but reused below. OleDbDataAdapter.Fill opens a closed
        ' connection for each query and closes it again.
        cn.Close()
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim dtApp As Date
        Dim dtTmp1 As Date
        Dim dtTmp2 As Date
        Dim strF As String
        Dim strDataFormat As String
        Dim strWhere As String
        Dim strColumns As String
        Dim blnDone As Boolean
        Dim blnValues As Boolean
        Dim strLine As String = ""
        Dim valTotPre As Double
        ' The table is sorted by Year, so its first and last rows give the year range; an empty
        ' table throws here.
        Dim intYrFrom As Integer = dt.Rows(0).Item("Year")
        Dim intYrTo As Integer = dt.Rows(dt.Rows.Count - 1).Item("Year")
        Dim intMoDups As Integer = 0
        For y As Integer = 0 To intNumTS - 1
            strF = strOutFile
            If y = 1 Then
                strF = Replace(strF, ".dat", "_B.dat")
            ElseIf y = 2 Then
                strF = Replace(strF, ".dat", "_C.dat")
            ElseIf y = 3 Then
                strF = Replace(strF, ".dat", "_D.dat")
            End If

            ' Writes two files at once. File 1 gets every accepted application; file 2, whose path
            ' swaps "6Week" for "12Week", gets every other one. Dates shift by 11 days per series,
            ' the window reaches two days past the candidate, and only a window with zero rain is
            ' accepted.
            If intCAMethod = 1 Then 'Do Applications every X weeks with NO PRECIP EVENT BEFORE OR DURING SPRAY
                FileOpen(1, strF, OpenMode.Output)
                FileOpen(2, Replace(strF, "6Week", "12Week"), OpenMode.Output)
                Dim strHeader1 As String = "; Pesticide apps every 6 weeks"
                Dim strHeader2 As String = "; Pesticide apps every 12 weeks"
                PrintLine(1, strHeader1)
                PrintLine(2, strHeader2)
                strDataFormat = "" 'Month, Date and time
                For i = intYrFrom To intYrTo
                    ' intMoDups flips between 12 and 6 on each accepted date and resets to 12 each
                    ' year. As a result, the first, third and fifth dates of a year go to file 2.
                    intMoDups = 12
                    For j = 0 To strAppDates.Length - 1
                        ' A date string is month/day, so "5/15" gives month 5 and day 15 in year
                        ' i.
                        Dim intApMo As Integer = Left(strAppDates(j), InStr(strAppDates(j), "/") - 1)
                        Dim intApDy As Integer = Mid(strAppDates(j), InStr(strAppDates(j), "/") + 1)
                        dtApp = DateSerial(i, intApMo, intApDy)
                        dtApp = dtApp.AddDays(y * 11)
                        dtTmp1 = dtApp.AddDays(1)
                        dtTmp2 = dtApp.AddDays(2)
                        blnDone = False
                        While Not blnDone
                            strWhere = "YEAR = " & i & " AND ((MONTH = " & dtApp.Month & " AND DAY = " & dtApp.Day & ") OR (Month = " & dtTmp1.Month & " And Day = " & dtTmp1.Day & ") OR (Month = " & dtTmp2.Month & " And Day = " & dtTmp2.Day & "))"
                            strColumns = "Year, Month, Day, Hr, Min"
                            sSql = "SELECT * FROM " & strRainTable & " WHERE " & strWhere & " ORDER BY Year, Month, Day, Hr, Min;"
                            cmd = New OleDbCommand(sSql, cn)
                            cmd.CommandTimeout = 30
                            da = New OleDbDataAdapter
                            da.SelectCommand = cmd
                            dt = New DataTable
                            da.Fill(dt)
                            blnValues = False
                            valTotPre = 0
                            ' Rows are in time order. The sum of PreA starts at the row for hour
                            ' intAppHr - 6 on the candidate day and stops before hour intAppHr + 1
                            ' on the last window day. With intAppHr 10, that runs from hour 4 of
                            ' the first day through hour 10 two days later. If no row has the
                            ' start hour, nothing is summed and the day is accepted.
                            For k = 0 To dt.Rows.Count - 1
                                If dt.Rows(k).Item("Day") = dtApp.Day And dt.Rows(k).Item("Hr") = (intAppHr - 6) Then
                                    blnValues = True
                                End If
                                If dt.Rows(k).Item("Day") = dtTmp2.Day And dt.Rows(k).Item("Hr") = intAppHr + 1 Then
                                    blnValues = False
                                End If
                                If blnValues Then
                                    valTotPre = valTotPre + dt.Rows(k).Item("PreA")
                                End If
                            Next
                            If valTotPre = 0 Then
                                blnDone = True
                                ' Method 1 always writes 9:00, 10:00 and 11:00, with zeros around
                                ' the rate. "yyy" gives at least three digits, so four-digit years
                                ' print in full.
                                strLine = dtApp.ToString("MM/dd/yyy") & "   9:00   0.00"
                                PrintLine(1, strLine)
                                strLine = dtApp.ToString("MM/dd/yyy") & "  10:00   " & (valAppRate * 24)
                                PrintLine(1, strLine)
                                strLine = dtApp.ToString("MM/dd/yyy") & "  11:00   0.00"
                                PrintLine(1, strLine)
                                If intMoDups = 12 Then
                                    strLine = dtApp.ToString("MM/dd/yyy") & "   9:00   0.00"
                                    PrintLine(2, strLine)
                                    strLine = dtApp.ToString("MM/dd/yyy") & "  10:00   " & (valAppRate * 24)
                                    PrintLine(2, strLine)
                                    strLine = dtApp.ToString("MM/dd/yyy") & "  11:00   0.00"
                                    PrintLine(2, strLine)
                                    intMoDups = 6
                                Else
                                    intMoDups = 12
                                End If
                            Else
                                ' A wet window moves the candidate day and its window days forward
                                ' by one, then queries again; only a passing window ends the loop.
                                dtApp = dtApp.AddDays(1)
                                dtTmp1 = dtApp.AddDays(1)
                                dtTmp2 = dtApp.AddDays(2)
                            End If
                        End While
                    Next
                Next
                ' Each file closes with a fixed zero-valued record.
                PrintLine(1, "12/31/2010  23:00  0.00")
                PrintLine(2, "12/31/2010  23:00  0.00")
                FileClose(1)
                FileClose(2)
            Else 'DO APPLICATION ON SELECTED DATES CHECK FOR PRECIP AND DRY DAYS
                FileOpen(1, strF, OpenMode.Output)
                Dim strHeader1 As String = "; Pesticide apps"
                PrintLine(1, strHeader1)
                strDataFormat = "" 'Month, Date and time
                For i = intYrFrom To intYrTo
                    For j = 0 To intNumApps - 1
                        Dim intApMo As Integer = Left(strAppDates(j), InStr(strAppDates(j), "/") - 1)
                        Dim intApDy As Integer = Mid(strAppDates(j), InStr(strAppDates(j), "/") + 1)
                        dtApp = DateSerial(i, intApMo, intApDy)
                        ' With intTsInt 7, series _B falls one week after the base dates and _C
                        ' two weeks after.
                        dtApp = dtApp.AddDays(y * intTsInt)
                        dtTmp1 = dtApp.AddDays(1)
                        dtTmp2 = dtApp.AddDays(valDryDays)
                        blnDone = False
                        While Not blnDone
                            strWhere = "Year = " & i & " AND ((Month = " & dtApp.Month & " AND Day = " & dtApp.Day & ") OR (Month = " & dtTmp1.Month & " And Day = " & dtTmp1.Day & ") OR (Month = " & dtTmp2.Month & " And Day = " & dtTmp2.Day & "))"
                            strColumns = "Year, Month, Day, Hr"
                            sSql = "SELECT * FROM " & strRainTable & " WHERE " & strWhere & " ORDER BY Year, Month, Day, Hr, Min;"
                            cmd = New OleDbCommand(sSql, cn)
                            cmd.CommandTimeout = 30
                            da = New OleDbDataAdapter
                            da.SelectCommand = cmd
                            dt = New DataTable
                            da.Fill(dt)
                            blnValues = False
                            valTotPre = 0
                            For k = 0 To dt.Rows.Count - 1
                                If dt.Rows(k).Item("Day") = dtApp.Day And dt.Rows(k).Item("Hr") = (intAppHr - 6) Then
                                    blnValues = True
                                End If
                                If dt.Rows(k).Item("Day") = dtTmp2.Day And dt.Rows(k).Item("Hr") = intAppHr + 1 Then
                                    blnValues = False
                                End If
                                If blnValues Then
                                    valTotPre = valTotPre + dt.Rows(k).Item("PreA")
                                End If
                            Next
                            If valTotPre <= valPreMax Then
                                blnDone = True
                                strLine = dtApp.ToString("MM/dd/yyy") & "   " & (intAppHr - 1) & ":00   0.00"
                                PrintLine(1, strLine)
                                strLine = dtApp.ToString("MM/dd/yyy") & "   " & intAppHr & ":00   " & (valAppRate * 24)
                                PrintLine(1, strLine)
                                strLine = dtApp.ToString("MM/dd/yyy") & "   " & (intAppHr + 1) & ":00   0.00"
                                PrintLine(1, strLine)
                            Else
                                dtApp = dtApp.AddDays(1)
                                dtTmp1 = dtApp.AddDays(1)
                                dtTmp2 = dtApp.AddDays(valDryDays)
                            End If
                        End While
                    Next
                Next
                PrintLine(1, "12/31/2010  23:00  0.00")
                FileClose(1)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Rewrites the [BUILDUP] and [WASHOFF] data lines of an .inp file and copies every other line
    ''' unchanged. Each coefficient comes from pRow, using the pervious or impervious field
    ''' according to the land use's PervClass in tblLandusePerv. Output goes to a _tmp.inp file that
    ''' then replaces the original. A missing section header or an unknown land use raises an error
    ''' that is shown and leaves the original file untouched.
    ''' </summary>
    Public Sub UpdateInpWashoff(ByVal strFile As String, ByVal pRow As DataRow)
        Dim sSplit() As String
        Dim cmd As Odbc.OdbcCommand
        Dim da As Odbc.OdbcDataAdapter
        Dim dt As DataTable
        Try
            cmd = New Odbc.OdbcCommand("SELECT * FROM tblLandusePerv;", frmMain.cnApp)
            cmd.CommandTimeout = 30
            da = New Odbc.OdbcDataAdapter
            da.SelectCommand = cmd
            dt = New DataTable
            da.Fill(dt)

            Dim strTmpFile As String = Replace(strFile, ".inp", "_tmp.inp")
            ' Opening for Append and closing creates the temporary file if it does not exist. The
            ' StreamWriter below then overwrites it from the start.
            FileOpen(1, strTmpFile, OpenMode.Append)
            FileClose(1)

            Dim lines() As String = System.IO.File.ReadAllLines(strFile)
            Dim i As Integer

            Using writer As StreamWriter = New StreamWriter(strTmpFile)
                i = 0
                ' Section headers must match exactly, including case and trailing spaces.
                While lines(i) <> "[BUILDUP]"
                    writer.WriteLine(lines(i))
                    i = i + 1
                End While
                ' The header and the three lines after it are copied unchanged, so buildup data
                ' starts four lines below [BUILDUP].
                Dim x As Integer = i
                Dim y As Integer = i + 3
                For i = x To y
                    writer.WriteLine(lines(i))
                Next
                Dim pRowSel() As DataRow
                Dim q As Double      'buildup
                Dim n As Double      'washoff
                Dim u As Double      'washoff
                Dim strLanduse As String
                While lines(i) <> "[WASHOFF]" And lines(i) <> ""
                    sSplit = lines(i).Split(" ")
                    ' The land use is the first space-delimited field, cut to 16 characters.
                    ' NeverImp and NeverPev get zero without a table lookup.
                    strLanduse = Left(sSplit(0), 16)
                    If strLanduse = "NeverImp" Or strLanduse = "NeverPev" Then
                        q = 0.0
                    Else
                        pRowSel = dt.Select("Landuse = '" & strLanduse & "'")
                        If pRowSel(0).Item("PervClass") = "Pervious" Then
                            q = pRow("Kp_p") '1c Qhalfsat
                        Else
                            q = pRow("Kp_i") '1c Qhalfsat
                        End If
                    End If
                    ' Keeps columns 1-56, writes q left-justified in columns 57-67, and keeps
                    ' columns 68-88. 56 + 11 puts the tail back at column 68, so q 12.5 becomes
                    ' "12.5" plus seven spaces.
                    writer.WriteLine(Left(lines(i), 56) & StringLeft(Format(q, "#0.0"), 11) & Mid(lines(i), 68, 21))
                    i = i + 1
                End While
                ' Five lines are copied unchanged before the washoff data begins.
                x = i
                y = i + 4
                For i = x To y
                    writer.WriteLine(lines(i))
                Next
                While lines(i) <> "[TIMESERIES]" And lines(i) <> ""
                    sSplit = lines(i).Split(" ")
                    strLanduse = Left(sSplit(0), 16)
                    If strLanduse = "NeverImp" Or strLanduse = "NeverPev" Then
                        n = 0.0
                        u = 0.0
                    Else
                        pRowSel = dt.Select("Landuse = '" & strLanduse & "'")
                        If pRowSel(0).Item("PervClass") = "Pervious" Then
                            n = pRow("D_p") '2c Washoff Rate
                            u = pRow("s_p")
                        Else
                            n = pRow("D_i") '2c Washoff Rate
                            u = pRow("s_i")
                        End If
                    End If
                    ' Keeps columns 1-45, then writes n in VB "Scientific" form (0.05 becomes
                    ' "5.00E-02") and u with two decimals, 11 characters each, followed by columns
                    ' 68-88. 45 + 11 + 11 again ends at 67.
                    writer.WriteLine(Left(lines(i), 45) & StringLeft(Format(n, "Scientific"), 11) & StringLeft(Format(u, "#0.00"), 11) & Mid(lines(i), 68, 21))
                    i = i + 1
                End While
                x = i
                y = lines.Length - 1
                For i = x To y
                    writer.WriteLine(lines(i))
                Next
            End Using
            ' The original is deleted before the move because File.Move does not overwrite.
            File.Delete(strFile)
            File.Move(strTmpFile, strFile)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information)
        End Try
    End Sub
End Module
