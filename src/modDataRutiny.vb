Imports System.IO

''' <summary>
''' The Public fields of this module are shared by every caller in the program. The two parse
''' helpers read chOddelDMer and chOddelDMok, so those two fields must be set before any numeric
''' input is parsed.
''' </summary>
Module modDataRutiny
    ''' <summary>
    ''' Each recognised source has an OK member and an Err member. en1X2neznamy (0) is the value
    ''' that FceTestVstParam and FceTestSoub1X2 return when the leading text matches no known
    ''' prefix.
    ''' </summary>
    Public Enum en1X2soub
        en1X2neznamy = 0
        en1X2asiaOK = 1
        en1X2asiaErr = 2
        en1X2dictOK = 3
        en1X2dictErr = 4
        en1X2exchOK = 5
        en1X2exchErr = 6
        en1X2formOK = 7
        en1X2formErr = 8
        en1X2impoOK = 9
        en1X2impoErr = 10
        en1X2juicOK = 11
        en1X2juicErr = 12
        en1X2multOK = 13
        en1X2multErr = 14
        en1X2systOK = 15
        en1X2systErr = 16
        en1X2valuOK = 17
        en1X2valuErr = 18
        en1X2sureOK = 19
        en1X2sureErr = 20
    End Enum
    ''' <summary>
    ''' Chooses the filter string in the open and save dialogs below. enFileAll, and any value that
    ''' has no Case of its own in a given dialog, falls through to the all-files filter.
    ''' </summary>
    Public Enum enFileTyp
        enFileTxt = 0
        enFileHtm = 1
        enFile1X2 = 2
        enFileXML = 3
        enFileIMP = 4
        enFileIM_ = 5
        enFileIM_IMP = 6                'oba typy  IMP i I_M
        enFileAll = 9
    End Enum
    Public daDateMinValue1 As Date
    Public stSpecKeyREG As String          'Spec.klic pro registraci
    Public stUzivatelREG As String

    Public boSpeckeyREGerr As Boolean      'True, pokud nesouhlasí vypsaný klíč s vygenerovaným
    Public daEndDateREG As Date            'Koncove datum s registraci    = 0, pokud neregistrovano
    Public boEndDateREGok, boEndDateREGexp As Boolean    'indikuje, zda je sgERR_ch.Registrovano a zda datum neoexpirovalo

    ''' <summary>
    ''' FceSingleTryParseOK and FceDoubleTryParseOK replace every chOddelDMer with chOddelDMok
    ''' before their first parse attempt, so this pair decides which character is read as decimal.
    ''' </summary>
    Public chOddelDMer As Char
    Public chOddelDMok As Char

    Public boVstupSoubor As Boolean             'indik. způsobu zadávaní Dict - indif. zadáv. všechna data do laccit

    Public shTypKurzuPrvPOSL As Short         'indiikuje, kurz Prvniho Poslel
    Public enSkupKurzuCmbPOSL As enSkupKursu   'posled.zvolena skupina kurzů v cmb1X2
    Public inFormWidth, inFormHeight As Integer         'rozmery oakna
    Public stAdr_Prog, stAdr_Data As String

    Public boProfi As Boolean = False      'M - kupi program, C - jen komplet STAND.pak.

    Public boRegistUziv As Boolean = False '->Registr.uživ.,,,není regis. program

    ''' <summary>
    ''' This field is declared without an As clause, and type inference does not apply to
    ''' module-level fields. The field is therefore typed Object and holds a boxed Integer 60. The
    ''' same holds for reNeregMax60Eur.
    ''' </summary>
    Public reDefaultCelkVklad = 60

    Public reNeregMax60Eur = 60

    Public byRez3 As Byte = 3             'rezerva

    ''' <summary>
    ''' Normalises a spaces-and-commas list into four fixed slots joined by "|": the first two are
    ''' padded or cut to 3 characters and the third to 5, while the fourth keeps its full length.
    ''' Empty slots become "???", "???", "?????" and "?". For example, "FOT, CZE,LIGA1" gives
    ''' "FOT|CZE|LIGA1|?", and "FO" gives "FO |???|?????|?".
    ''' </summary>
    Public Function FceSpoStaSouWomNorm(ByVal stSPOsta_SOUwom As String) As String
        stSPOsta_SOUwom = Replace(Replace(stSPOsta_SOUwom, " ", ""), ",", "|")
        ' Spaces were removed and commas turned into "|" first, so only "|" separates slots here.
        ' An empty input splits into one empty element, which makes UBound 0 and sends every slot
        ' to its "?" placeholder.
        Dim st() As String = stSPOsta_SOUwom.Split("|")
        Dim shPOC As Short = UBound(st)
        Dim stBACK, stSpo, stSta, stSou, stWom As String
        If shPOC >= 0 Then stSpo = st(0) Else stSpo = ""
        If stSpo = "" Then stSpo = "???" Else stSpo = Mid(stSpo & "  ", 1, 3)
        If shPOC >= 1 Then stSta = st(1) Else stSta = ""
        If stSta = "" Then stSta = "???" Else stSta = Mid(stSta & "  ", 1, 3)
        If shPOC >= 2 Then stSou = st(2) Else stSou = ""
        If stSou = "" Then stSou = "?????" Else stSou = Mid(stSou & "    ", 1, 5)
        If shPOC >= 3 Then stWom = st(3) Else stWom = ""
        If stWom = "" Then stWom = "?"
        stBACK = stSpo & "|" & stSta & "|" & stSou & "|" & stWom

        Return stBACK
    End Function
    ''' <summary>
    ''' Builds "STA|SOU  |W" from a "STA,SOU" text. A missing STA is taken from stKOD_Sta3. If any
    ''' of the three parts is still empty, the missing parts are filled from stSTAsouWOM_DEFAULT.
    ''' STA is padded or cut to 3 characters and SOU to 5, and an empty third part becomes "M". For
    ''' example, ("GER", "", "", "ENG, PREM, W") gives "GER|PREM |W".
    ''' </summary>
    Public Function FceStaSouWomNorm(ByVal stKOD_Sta3 As String, ByVal stZKR_35 As String, ByVal stKOD_Wom3 As String, ByVal stSTAsouWOM_DEFAULT As String) As String
        Dim inPozice As Short = InStr(stZKR_35, ",")
        Dim stSTA, stSOU As String
        If inPozice = 0 Then
            stSTA = Trim(stZKR_35)
            stSOU = ""
        Else
            stSTA = Trim(Mid(stZKR_35, 1, inPozice - 1))
            stSOU = Trim(Mid(stZKR_35, inPozice + 1))
        End If
        If stSTA = "" Then stSTA = Trim(stKOD_Sta3)
        ' The defaults are skipped only when all three parts already have a value. A default never
        ' overrides a part that is already filled, because each assignment below checks for an
        ' empty value first.
        If stSTA <> "" And (stSOU <> "" And stKOD_Wom3 <> "") Then GoTo jump1
        stSTAsouWOM_DEFAULT = Trim(Replace(Replace(stSTAsouWOM_DEFAULT, " ", ""), ",", "|"))
        Dim inPOC As Short
        Dim stPOLE() As String = stSTAsouWOM_DEFAULT.Split("|")
        inPOC = UBound(stPOLE)
        If stSTA = "" And inPOC >= 0 Then stSTA = stPOLE(0)
        If stSOU = "" And inPOC >= 1 Then stSOU = stPOLE(1)
        If stKOD_Wom3 = "" And inPOC >= 2 Then stKOD_Wom3 = stPOLE(2)
jump1:
        stSTA = Mid(stSTA & "   ", 1, 3)
        stKOD_Wom3 = Trim(stKOD_Wom3)
        Dim stBACK As String = stSTA & "|" & Mid(stSOU & "     ", 1, 5) & "|" & IIf(stKOD_Wom3 = "", "M", stKOD_Wom3)
        Return stBACK
    End Function

    ''' <summary>
    ''' Writes the decompressed form of stSOURCE_ZIP to stTARGET_UnZIP, or copies the file unchanged
    ''' when it does not start with the GZIP header. Returns 0 on success and 5 when that copy
    ''' fails. Exceptions raised while opening the source or while decompressing are not caught
    ''' here, so they reach the caller.
    ''' </summary>
    Public Function FceGZIPdekomp(ByVal stSOURCE_ZIP As String, ByVal stTARGET_UnZIP As String) As Byte
        Dim byRETURN As Byte = 0
        Dim buffer As Byte() = New Byte(4095) {}
        Using compress As Stream = New FileStream(stSOURCE_ZIP, FileMode.Open, FileAccess.Read)
            ' Pokud data buffer nejsou v GZIP formatu a vstupni dek. pak ukopíruj
            Dim Bytqty As Integer = compress.Read(buffer, 0, buffer.Length)
            Dim boGZIP As Boolean = False
            ' 1F 8B are the two fixed identification bytes that begin every GZIP stream. A server
            ' can ignore Accept-Encoding and send plain content, and that is why the test is
            ' needed.
            If Bytqty >= 2 AndAlso (buffer(0) = &H1F And buffer(1) = &H8B) Then
                boGZIP = True
            End If
            If boGZIP = False Then
                Try
                    IO.File.Copy(stSOURCE_ZIP, stTARGET_UnZIP, True)
                Catch ex As Exception
                    If boVyvojProstr = True Then Stop
                    byRETURN = 5
                End Try
                Return byRETURN
            End If
        End Using

        ' The source is opened again because the first stream has already been read past the
        ' header and has been disposed. GZipInputStream must see the stream from its first byte.
        Using compress As Stream = New FileStream(stSOURCE_ZIP, FileMode.Open, FileAccess.Read)
            Using decompress As ICSharpCode.SharpZipLib.GZip.GZipInputStream = New ICSharpCode.SharpZipLib.GZip.GZipInputStream(compress)
                Using writer As FileStream = File.Create(stTARGET_UnZIP)
                    ' The peek buffer is reused as the 4096-byte copy buffer. The target is
                    ' created or truncated by File.Create, so any earlier content is lost.
                    ICSharpCode.SharpZipLib.Core.StreamUtils.Copy(decompress, writer, buffer)
                    ' Jumping out of the nested Using blocks still disposes the writer, the
                    ' decompressor and the source, which flushes the target before the return
                    ' value is read.
                    GoTo FCEback
                End Using
            End Using
        End Using
FCEback:
        Return byRETURN
    End Function


    ''' <summary>
    ''' Returns the file length in bytes. It returns -1 when the path is invalid, the file does not
    ''' exist, or FileInfo cannot read it, so callers can treat any negative result as "no file".
    ''' </summary>
    Public Function FceFileSize(ByVal stSPEC_file As String) As Long
        Try
            Dim inf As IO.FileInfo = New IO.FileInfo(stSPEC_file)
            Return inf.Length
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Downloads a page as text into stRET and returns the same code it stores in byERR_Back: 0
    ''' means success, 7 means the download failed, and 5 means the unzip (copy or decompression)
    ''' or the text read failed. An empty stAcceptEncoding selects a direct DownloadString with no
    ''' temporary files. Any other value sends that header and routes the bytes through
    ''' FceGZIPdekomp.
    ''' </summary>
    Function FceDownLoadObecX(ByVal stHTTP_Addr As String, ByRef stRET As String, ByRef byERR_Back As Byte, ByVal stAcceptEncoding As String) As Byte
        Dim WebClientObj As Net.WebClient = New Net.WebClient()

        If stAcceptEncoding = "" Then
            Try
                stRET = WebClientObj.DownloadString(stHTTP_Addr)
                byERR_Back = 0
                Return 0
            Catch ex As Exception
                byERR_Back = 7
                Return 7       'Download
            End Try
        End If
        ' GetTempFileName creates both files at zero length. They are deleted at the end whatever
        ' the outcome, because both the success path and the failure paths fall through to the
        ' delete blocks.
        Dim stTEMP_ZIP As String = System.IO.Path.GetTempFileName()
        Dim stTEMP_UnZIP As String = System.IO.Path.GetTempFileName()
        stRET = ""

        '   Download to GZIP
        Try
            WebClientObj.Headers.Add("Accept-Encoding", stAcceptEncoding)
            WebClientObj.DownloadFile(stHTTP_Addr, stTEMP_ZIP)
            byERR_Back = 0
        Catch ex As Exception
            byERR_Back = 7       'Download
        End Try

        '   Unzip 
        If byERR_Back = 0 Then
            ' FceGZIPdekomp decompresses or copies the raw file into the second temp file. Its
            ' code replaces the download code, so a copy failure reports 5 instead of 7.
            Try
                byERR_Back = FceGZIPdekomp(stTEMP_ZIP, stTEMP_UnZIP)
            Catch ex As Exception
                byERR_Back = 5
            End Try
            If byERR_Back = 0 Then
                ' stRET was cleared above, so after any failure the caller receives an empty
                ' string.
                If Not FceFileToStr(stTEMP_UnZIP, stRET) Then byERR_Back = 5
            End If
        End If

        '   Erase temporary file
        Try
            IO.File.Delete(stTEMP_ZIP)
        Catch ex As Exception
            If boVyvojProstr = True Then Stop
        End Try

        Try
            IO.File.Delete(stTEMP_UnZIP)
        Catch ex As Exception
            If boVyvojProstr = True Then Stop
        End Try

        Return byERR_Back
    End Function


    ''' <summary>
    ''' Saves the resource at stHTTP_Addr to stSPEC_FILE and returns 0 on success, 1 when the
    ''' download fails, or 5 when the unzip (copy or decompression) fails. With a non-empty
    ''' stAcceptEncoding the response is first stored in a temp file, then decompressed or copied
    ''' into the target.
    ''' </summary>
    Function FceDownLoadFileObec(ByVal stHTTP_Addr As String, ByRef stSPEC_FILE As String, ByVal stAcceptEncoding As String) As Byte
        Dim WebClientObj As Net.WebClient = New Net.WebClient()
        Dim byRet As Byte

        If stAcceptEncoding = "" Then
            Try
                WebClientObj.DownloadFile(stHTTP_Addr, stSPEC_FILE)
                byRet = 0
            Catch ex As Exception
                byRet = 1       'Download
            End Try
            Return byRet

        Else
            Dim stTEMP_ZIP As String = System.IO.Path.GetTempFileName()

            '   Download to GZIP
            Try
                WebClientObj.Headers.Add("Accept-Encoding", stAcceptEncoding)
                WebClientObj.DownloadFile(stHTTP_Addr, stTEMP_ZIP)
                byRet = 0
            Catch ex As Exception
                byRet = 1       'Download
            End Try

            '   Unzip 
            If byRet = 0 Then
                Try
                    byRet = FceGZIPdekomp(stTEMP_ZIP, stSPEC_FILE)
                Catch ex As Exception
                    byRet = 5
                End Try
            End If
            ' On any failure the target is removed, so a partly written or stale file is not left
            ' for the caller to open.
            If byRet > 0 Then
                Try
                    IO.File.Delete(stSPEC_FILE)
                Catch ex As Exception
                    If boVyvojProstr = True Then Stop
                End Try
            End If

            '   Erase temporary file
            Try
                IO.File.Delete(stTEMP_ZIP)
            Catch ex As Exception
                If boVyvojProstr = True Then Stop
            End Try

            Return byRet
        End If
    End Function
    ''' <summary>
    ''' Returns inPOC copies of chCHAR. It starts from four characters and doubles the string until
    ''' it is long enough, then cuts it to length. For inPOC 10 the lengths go 4, 8, 16, and Mid
    ''' keeps 10. With inPOC 0 the result is empty, and a negative count makes Mid throw.
    ''' </summary>
    Public Function FceString(ByVal inPOC As Integer, ByVal chCHAR As Char) As String
        Dim inX As Integer
        Dim stBACK As String = chCHAR & chCHAR & chCHAR & chCHAR
        inX = 4
        Do While inX < inPOC
            stBACK = stBACK & stBACK
            inX = 2 * inX
        Loop
        FceString = Mid(stBACK, 1, inPOC)
    End Function
    ''' <summary>
    ''' Centres stRET in a field byDEL characters wide. Half of the padding, rounded down, goes to
    ''' the right and the remainder goes to the left. For "AB" with width 7, five pad characters are
    ''' needed: 2 are appended to give "AB  ", then 3 are prefixed to give "   AB  ". A text already
    ''' that wide or wider is returned unchanged.
    ''' </summary>
    Public Function FceCenterStr(ByVal stRET As String, ByVal byDEL As Byte, Optional ByVal chFILL As Char = " "c) As String
        Dim shPOC As Short = byDEL - stRET.Length
        If shPOC <= 0 Then Return stRET
        stRET = stRET & FceString(shPOC \ 2, chFILL)
        Return FceString(byDEL - stRET.Length, chFILL) & stRET
    End Function
    ''' <summary>
    ''' Right-aligns stRET in byDEL columns and never cuts a longer text. A null input, or a text
    ''' longer than 255 characters (which overflows the Byte length), raises an exception that is
    ''' caught here. In that case the result is byDEL spaces.
    ''' </summary>
    Public Function LPad(ByVal stRET As String, ByVal byDEL As Byte) As String
        Try
            Dim byRET As Byte = stRET.Length
            If byRET < byDEL Then Return FceString(byDEL - byRET, " ") & stRET
            Return stRET
        Catch
            Return FceString(byDEL, " ")
        End Try
    End Function
    ''' <summary>
    ''' Left-aligns stRET in byDEL columns. Unlike LPad this has no exception handler, so a null
    ''' argument throws to the caller.
    ''' </summary>
    Public Function RPad(ByVal stRET As String, ByVal byDEL As Byte) As String
        Dim inPOC As Long = stRET.Length
        If inPOC < byDEL Then Return stRET & FceString(byDEL - inPOC, " ")
        Return stRET
    End Function
    ''' <summary>
    ''' Shows a single-file open dialog that requires the file to exist, filtered by enFILE_Typ.
    ''' Returns the full path, or "" when the user cancels.
    ''' </summary>
    Public Function FceOpenDialFile(ByVal stDefaultAdr As String, ByVal stTitle As String, Optional ByVal enFILE_Typ As enFileTyp = enFileTyp.enFileTxt) As String

        Dim dlgCR_2_CAS_File As OpenFileDialog = New OpenFileDialog
        Dim stBACK As String = ""

        With dlgCR_2_CAS_File
            .CheckFileExists = True
            .InitialDirectory = stDefaultAdr            'C:\_Export_2_CAS\_export
            Select Case enFILE_Typ
                Case enFileTyp.enFileTxt
                    .Filter = "Files TXT |*.TXT"
                Case enFileTyp.enFileHtm
                    .Filter = "Files HTM |*.HTM"
                Case enFileTyp.enFile1X2
                    .Filter = "Files 1X2 |*.1X2"
                Case enFileTyp.enFileXML
                    .Filter = "Files XML |*.XML"
                Case enFileTyp.enFileIMP
                    .Filter = "Files IMP |*.IMP"
                Case enFileTyp.enFileIM_
                    .Filter = "Files IM_ |*.IM_"
                Case enFileTyp.enFileIM_IMP
                    ' The "?" wildcard matches exactly one character, so this single filter lists
                    ' both .IMP and .IM_ files.
                    .Filter = "Files IMP, IM_|*.IM?"
                Case Else
                    .Filter = "Files ALL |*.*"
            End Select
            .Multiselect = False
            .Title = stTitle
            If .ShowDialog <> Windows.Forms.DialogResult.OK Then
                stBACK = ""
            Else
                stBACK = .FileName
            End If
        End With

        Return stBACK
    End Function


    ''' <summary>
    ''' Lets the user pick a file and reads it all as text into stFileStr. Returns True only when
    ''' both the pick and the read succeed. On cancel or a read error, stPATH_FileNameExt is cleared
    ''' and stFileStr is left as it was.
    ''' </summary>
    Public Function FceFileToStrOpenDial(ByRef stFileStr As String _
                                         , ByVal stDefaultAdr As String _
                                         , ByRef stPATH_FileNameExt As String _
                                         , ByVal stTitle As String _
                                         , Optional ByVal enFILE_Typ As enFileTyp = enFileTyp.enFile1X2) As Boolean

        Dim dlgCR_2_CAS_File As OpenFileDialog = New OpenFileDialog

        With dlgCR_2_CAS_File
            .CheckFileExists = True
            .InitialDirectory = stDefaultAdr            'C:\_Export_2_CAS\_export
            ' This list has no Case for enFileIM_IMP, so that value gets the all-files filter
            ' here, unlike in FceOpenDialFile.
            Select Case enFILE_Typ
                Case enFileTyp.enFileTxt
                    .Filter = "Files TXT |*.TXT"
                Case enFileTyp.enFileHtm
                    .Filter = "Files HTM |*.HTM"
                Case enFileTyp.enFile1X2
                    .Filter = "Files 1X2 |*.1X2"
                Case enFileTyp.enFileXML
                    .Filter = "Files XML |*.XML"
                Case enFileTyp.enFileIMP
                    .Filter = "Files IMP |*.IMP"
                Case enFileTyp.enFileIM_
                    .Filter = "Files IM_ |*.IM_"

                Case Else
                    .Filter = "Files ALL |*.*"
            End Select
            .Multiselect = False
            .Title = stTitle
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Try
                    stPATH_FileNameExt = .FileName          'vrací n.s.: MSS-21.1X2
                    stFileStr = System.IO.File.ReadAllText(stPATH_FileNameExt)
                    Return True
                Catch
                    stPATH_FileNameExt = ""
                    Return False
                End Try
            End If
        End With
        stPATH_FileNameExt = ""
        Return False
    End Function
    ''' <summary>
    ''' A variant restricted to .BIN files that reads the file as bytes. It follows the same
    ''' contract: a cleared path and False on cancel or read failure.
    ''' </summary>
    Public Function FceFileToBinStrOpenDial(ByRef stFileStr As String _
                                         , ByVal stDefaultAdr As String _
                                         , ByRef stPATH_FileNameExt As String _
                                         , ByVal stTitle As String) As Boolean
        Dim dlgCR_2_CAS_File As OpenFileDialog = New OpenFileDialog
        With dlgCR_2_CAS_File
            .CheckFileExists = True
            .InitialDirectory = stDefaultAdr            'C:\_Export_2_CAS\_export
            .Filter = "Files BIN |*.BIN"
            .Multiselect = False
            .Title = stTitle
            If .ShowDialog = Windows.Forms.DialogResult.OK Then
                Try
                    stPATH_FileNameExt = .FileName          'vrací n.s.: MSS-21.1X2
                    Dim byTES() As Byte = System.IO.File.ReadAllBytes(stPATH_FileNameExt)
                    stFileStr = System.Text.Encoding.Default.GetString(byTES)
                    Return True
                Catch
                    stPATH_FileNameExt = ""
                    Return False
                End Try
            End If
        End With
        stPATH_FileNameExt = ""
        Return False
    End Function

    ''' <summary>
    ''' Reads the whole file as text into stFileStr. Returns False without touching stFileStr when
    ''' the file is missing or cannot be read.
    ''' </summary>
    Public Function FceFileToStr(ByVal stSpec As String, ByRef stFileStr As String) As Boolean
        If Not IO.File.Exists(stSpec) Then Return False
        Try
            stFileStr = System.IO.File.ReadAllText(stSpec)
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' File.WriteAllText creates the file or overwrites it and writes UTF-8 without a byte order
    ''' mark. Any IO error becomes False.
    ''' </summary>
    Public Function FceStrToFile(ByVal stSpec As String, ByVal stFileStr As String) As Boolean
        Try
            System.IO.File.WriteAllText(stSpec, stFileStr)
            Return True
        Catch
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Asks for a save location, then writes stFileStr as text. Returns the chosen path, or "" on
    ''' cancel or a write error. boPrepis_BACK reports whether a file already existed at that path,
    ''' and so was overwritten.
    ''' </summary>
    Public Function FceStrToFileSaveDial(ByVal stFileStr As String _
                                         , ByVal stDefaultAdr As String _
                                         , ByVal stDefaultNameExt As String _
                                         , ByVal stTitle As String _
                                         , ByRef boPrepis_BACK As Boolean _
                                         , Optional ByVal enFILE_Typ As enFileTyp = enFileTyp.enFile1X2) As String
        Dim dlgCR_2_CAS_File As SaveFileDialog = New SaveFileDialog
        boPrepis_BACK = False
        With dlgCR_2_CAS_File
            .Title = stTitle
            Select Case enFILE_Typ
                Case enFileTyp.enFileTxt
                    .Filter = "Files TXT |*.TXT"
                Case enFileTyp.enFileHtm
                    .Filter = "Files HTM |*.HTM"
                Case enFileTyp.enFile1X2
                    .Filter = "Files 1X2 |*.1X2"
                Case enFileTyp.enFileXML
                    .Filter = "Files XML |*.XML"
                Case enFileTyp.enFileIMP
                    .Filter = "Files IMP |*.IMP"
                Case enFileTyp.enFileIM_
                    .Filter = "Files IM_ |*.IM_"
                Case Else
                    .Filter = "Files ALL |*.*"
            End Select
            .FileName = stDefaultNameExt       '"Export_Neu.1X2"
            .InitialDirectory = stDefaultAdr
            If .ShowDialog <> Windows.Forms.DialogResult.OK Then
                Return ""
            End If
            ' This is tested before writing, because after the write the file always exists.
            If System.IO.File.Exists(.FileName) Then boPrepis_BACK = True

            Try
                System.IO.File.WriteAllText(.FileName, stFileStr)
                Return .FileName
            Catch
                Return ""
            End Try
        End With
    End Function
    ''' <summary>
    ''' Appends the current time as "dd.MM.yyyy HH:mm", which is 16 characters, and writes the
    ''' result as one byte per character. Every character before those last 16 is shifted by byPOSUN
    ''' modulo 256. Returns the path, or "" on cancel or error. boPrepis_BACK has the same meaning
    ''' as in FceStrToFileSaveDial.
    ''' </summary>
    Public Function FceStrBinToFileSaveDial(ByVal stFileStr As String _
                                         , ByVal stDefaultAdr As String _
                                         , ByVal stDefaultNameExt As String _
                                         , ByVal stTitle As String _
                                         , ByVal byPOSUN As Byte _
                                         , ByRef boPrepis_BACK As Boolean) As String
        Dim dlgCR_2_CAS_File As SaveFileDialog = New SaveFileDialog
        boPrepis_BACK = False
        With dlgCR_2_CAS_File
            .Title = stTitle
            .Filter = "Files BIN |*.BIN"
            .FileName = stDefaultNameExt       '"Export_Neu.1X2"
            .InitialDirectory = stDefaultAdr
            If .ShowDialog <> Windows.Forms.DialogResult.OK Then
                Return ""
            End If
            If System.IO.File.Exists(.FileName) Then boPrepis_BACK = True

            Dim stDATA_Tim As String = Format(Now(), "dd.MM.yyyy HH:mm")
            Try
                stFileStr = stFileStr & stDATA_Tim
                Dim lPOC As Long = stFileStr.Length, bZAP As Byte
                Dim shBinWsp As Short
                Dim btDATA(lPOC - 1) As Byte
                Dim lX As Long
                ' For example, with byPOSUN 10, the code 65 becomes 75 and the code 250 becomes
                ' 260 - 256 = 4. Asc supplies the character code and the wrap keeps each byte
                ' within 0-255.
                For lX = 1 To lPOC - 16
                    shBinWsp = Asc(Mid(stFileStr, lX, 1)) + byPOSUN
                    If shBinWsp < 256 Then
                        btDATA(lX - 1) = shBinWsp
                    Else
                        btDATA(lX - 1) = shBinWsp - 256
                    End If
                Next
                ' The 16 timestamp characters are stored unshifted, so FceDatumBINfile can read
                ' them back without knowing byPOSUN.
                For lX = lPOC - 15 To lPOC
                    btDATA(lX - 1) = Asc(Mid(stFileStr, lX, 1))
                Next
                System.IO.File.WriteAllBytes(.FileName, btDATA)
                Return .FileName
            Catch
                Return ""
            End Try
        End With
    End Function

    ''' <summary>
    ''' Returns the last 16 characters of the file, which is the unshifted timestamp that
    ''' FceStrBinToFileSaveDial appends. A missing or unreadable file gives "". For a file shorter
    ''' than 16 characters the start position passed to Mid is below 1, Mid throws, and the empty
    ''' result stands.
    ''' </summary>
    Public Function FceDatumBINfile(ByVal stSPEC_BinFile As String) As String
        Dim stFILE As String = "", stBACK As String = ""
        If FceFileToStr(stSPEC_BinFile, stFILE) Then
            Try
                stBACK = Mid(stFILE, stFILE.Length - 15, 16)
            Catch ex As Exception
            End Try
        End If
        Return stBACK
    End Function
    ''' <summary>
    ''' Capitalises the first character and lower-cases the rest. For example, "pRAHA" becomes
    ''' "Praha", and an empty input stays empty.
    ''' </summary>
    Public Function FceStr1charToUp(ByVal stRET As String) As String
        Return UCase(Mid(stRET, 1, 1)) & LCase(Mid(stRET, 2))
    End Function
    ''' <summary>
    ''' Capitalises only the first character and keeps the rest as typed, for text whose case
    ''' matters.
    ''' </summary>
    Public Function FceStr1charToUpZbPass(ByVal stRET As String) As String
        Return UCase(Mid(stRET, 1, 1)) & Mid(stRET, 2)
    End Function

    ''' <summary>
    ''' This parse family works the same way throughout. On success the parsed value is stored and
    ''' True is returned. On failure the supplied fallback (0 unless given) is stored and False is
    ''' returned, so the ByRef target always receives a value.
    ''' </summary>
    Public Function FceByteTryParseOK(ByVal stByte As String, ByRef byByte As Byte, Optional ByVal byERR As Byte = 0) As Boolean
        Dim boBACK As Boolean = False
        Dim byPOMbyte As Byte
        If Byte.TryParse(stByte, byPOMbyte) Then
            byByte = byPOMbyte
            boBACK = True
        Else
            byByte = byERR
        End If
        Return boBACK
    End Function
    Public Function FceShortTryParseOK(ByVal stShort As String, ByRef shShort As Short, Optional ByVal shERR As Short = 0) As Boolean
        Dim boBACK As Boolean = False
        Dim shPOMshort As Short
        If Short.TryParse(stShort, shPOMshort) Then
            shShort = shPOMshort
            boBACK = True
        Else
            shShort = shERR
        End If
        Return boBACK
    End Function
    Public Function FceIntegerTryParseOK(ByVal stInteger As String, ByRef inInteger As Integer, Optional ByVal inERR As Integer = 0) As Boolean
        Dim boBACK As Boolean = False
        Dim inPOMinteger As Integer
        If Integer.TryParse(stInteger, inPOMinteger) Then
            inInteger = inPOMinteger
            boBACK = True
        Else
            inInteger = inERR
        End If
        Return boBACK
    End Function
    Public Function FceLongTryParseOK(ByVal stLong As String, ByRef loLong As Long, Optional ByVal loERR As Long = 0) As Boolean
        Dim boBACK As Boolean = False
        Dim loPOMlong As Long
        If Long.TryParse(stLong, loPOMlong) Then
            loLong = loPOMlong
            boBACK = True
        Else
            loLong = loERR
        End If
        Return boBACK
    End Function
    ''' <summary>
    ''' Tries three times, in order. First it parses after swapping chOddelDMer for chOddelDMok, so
    ''' "2,70" and "2.70" both give 2.7 under either culture (a "." culture alone reads the comma
    ''' as a thousands separator, 270). Then it parses the text as it is under the current culture.
    ''' Finally, an empty string is accepted as 0. Only the last try accepts empty input, so ""
    ''' returns True, not the fallback.
    ''' </summary>
    Public Function FceSingleTryParseOK(ByVal stSingle As String, ByRef sgSingle As Single, Optional ByVal sgERR As Single = 0) As Boolean
        Dim boBACK As Boolean = False
        Dim sgPOM As Single
        If Single.TryParse( _
                Replace(stSingle, chOddelDMer, chOddelDMok), sgPOM) Then
            sgSingle = sgPOM
            boBACK = True
        ElseIf Single.TryParse(stSingle, sgPOM) Then
            sgSingle = sgPOM
            boBACK = True
        ElseIf stSingle = "" Then
            sgSingle = 0
            boBACK = True
        Else
            sgSingle = sgERR
        End If
        Return boBACK
    End Function
    ''' <summary>
    ''' Uses the same three-step rule as FceSingleTryParseOK: a parse with the separator swapped,
    ''' then a culture parse of the text as it is, then empty counted as 0 with True.
    ''' </summary>
    Public Function FceDoubleTryParseOK(ByVal stDouble As String, ByRef dbDouble As Double, Optional ByVal dbERR As Single = 0) As Boolean
        Dim dbPOM As Double
        Dim boBACK As Boolean = False
        If Double.TryParse( _
                Replace(stDouble, chOddelDMer, chOddelDMok), dbPOM) Then
            dbDouble = dbPOM
            boBACK = True
        ElseIf Double.TryParse(stDouble, dbPOM) Then
            dbDouble = dbPOM
            boBACK = True
        ElseIf stDouble = "" Then
            dbDouble = 0
            boBACK = True
        Else
            dbDouble = dbERR
        End If
        Return boBACK
    End Function


    ''' <summary>
    ''' Formats an odd so that it keeps roughly three significant digits. Values above 99.999 get no
    ''' decimals, values above 9.999 get one decimal, and all others get two. For example, 12.34
    ''' becomes "12.3" and 2.5 becomes "2.50", using the culture's decimal separator.
    ''' </summary>
    Public Function FceNumToStr3N(ByVal reKURZ As Single) As String

        On Error Resume Next
        Dim stBACK As String

        Select Case reKURZ
            Case Is > 99.999
                stBACK = Format(reKURZ, "000.")
            Case Is > 9.999
                stBACK = Format(reKURZ, "00.0")
            Case Is >= 1
                stBACK = Format(reKURZ, "0.00")
            Case Else
                stBACK = Format(reKURZ, "0.00")
        End Select
        Return stBACK

    End Function


    ''' <summary>
    ''' Keeps four digits. Below 10 it uses "0.000", below 100 "00.00", and below 1000 "000.0". From
    ''' 1000 upward the value is rounded to a whole number and a "." is added. For example, 5.5
    ''' becomes "5.500" and 1234.6 becomes "1235.".
    ''' </summary>
    Public Function FceNumToStr4N(ByVal reKURZ As Single) As String
        Dim stBACK As String
        If reKURZ < 10 Then stBACK = Format(reKURZ, "0.000") _
        Else If reKURZ < 100 Then stBACK = Format(reKURZ, "00.00") _
        Else If reKURZ < 1000 Then stBACK = Format(reKURZ, "000.0") _
        Else stBACK = Format(reKURZ, "0000") & "."
        Return stBACK
    End Function

    ''' <summary>
    ''' Pads to seven integer digits and two decimals, so 3.14159 becomes "0000003.14". Longer
    ''' integer parts simply widen the text.
    ''' </summary>
    Public Function FceZaok2DM(ByVal reKURZ As Single) As String
        On Error Resume Next
        Return Format(reKURZ, "0000000.00")
    End Function
    Public Function FceZaok3DM(ByVal reKURZ As Single) As String
        On Error Resume Next
        Return Format(reKURZ, "000000.000")
    End Function

    ''' <summary>
    ''' Trims the input and removes every character that is not an ASCII letter or digit. Letters
    ''' keep their original case, because only the copy used for the test is upper-cased. For
    ''' example, " A-b_1 " becomes "Ab1".
    ''' </summary>
    Public Function FceJenZnaky09_azAZ(ByVal stRET As String) As String
        Dim shI, shZZ As Short
        Dim stRetVAR As String = Trim(stRET)
        Dim stZnak As String
        If stRetVAR = "" Then Return ""
        ' The scan runs from the end toward the start, so removing a character never shifts the
        ' positions still left to visit.
        For shI = stRetVAR.Length To 1 Step -1
            stZnak = UCase(Mid(stRetVAR, shI, 1))
            If (stZnak >= "0" And stZnak <= "9") Or _
               (stZnak >= "A" And stZnak <= "Z") Or _
               (stZnak >= "a" And stZnak <= "z") Then
            Else
                If shI = 1 Then
                    stRetVAR = Mid$(stRetVAR, 2)
                ElseIf shI = stRetVAR.Length Then
                    shZZ = stRetVAR.Length
                    stRetVAR = Mid(stRetVAR, 1, shZZ - 1)
                Else
                    stRetVAR = Mid(stRetVAR, 1, shI - 1) & Mid(stRetVAR, shI + 1)
                End If
            End If
        Next
        Return stRetVAR
    End Function

    ''' <summary>
    ''' Maps the first four characters, case-insensitively, to a source kind; "dict_x", for example,
    ''' gives en1X2dictOK. Input shorter than four characters, or any other prefix, gives
    ''' en1X2neznamy.
    ''' </summary>
    Public Function FceTestVstParam(ByVal stVSTUP_PARAM As String) As en1X2soub
        Dim stOK As String
        stOK = Mid(stVSTUP_PARAM, 1, 4).ToUpper

        Select Case stOK
            Case "ASIA"
                Return en1X2soub.en1X2asiaOK
            Case "DICT"
                Return en1X2soub.en1X2dictOK
            Case "EXCH"
                Return en1X2soub.en1X2exchOK
            Case "FORM"
                Return en1X2soub.en1X2formOK
            Case "MULT"
                Return en1X2soub.en1X2multOK
            Case "SYST"
                Return en1X2soub.en1X2systOK
            Case Else
                Return en1X2soub.en1X2neznamy
        End Select
    End Function
    ''' <summary>
    ''' Looks at the first six characters, upper-cased, quotes included. Content that starts with
    ''' 'juic' in any case gives en1X2juicOK. Anything else gives en1X2neznamy.
    ''' </summary>
    Public Function FceTestSoub1X2(ByVal stOBS_FILE As String) As en1X2soub    'Function vraci en1X2soub - jmeno zpracovavajiciho SW
        Dim stOK As String
        '################################################################################      JUIC STA - delka 6
        stOK = Mid(stOBS_FILE, 1, 6).ToUpper

        Select Case stOK
            '################################################################################              JUIC STA - delka 6
            Case "'JUIC'"
                Return en1X2soub.en1X2juicOK

                '################################################################################      SURE STA - delka 6
            Case "'SURE'"
                Return en1X2soub.en1X2sureOK

                '################################################################################      VALU STA - delka 6
            Case "'VALU'"
                Return en1X2soub.en1X2valuOK

            Case Else
                Return en1X2soub.en1X2neznamy
        End Select
    End Function
    ''' <summary>
    ''' sender must be a TextBox, or CType throws. Builds a copy of its text with every character
    ''' outside 0-9 removed and returns it through stZnaky_OK. The box's own text is not changed.
    ''' Returns False, after one error box, if anything was removed. For example, "12a3" gives "123"
    ''' with False, and "-5" gives "5" with False.
    ''' </summary>
    Public Function FceTextBox_NumCharOK(ByVal sender As Object _
                         , ByVal stTITLE As String _
                         , Optional ByRef stZnaky_OK As String = "") As Boolean
        Dim boBACK = True
        Dim stVAR As String = CType(sender, System.Windows.Forms.TextBox).Text
        If stVAR <> "" Then
            Dim inPOC As Integer = Len(stVAR)
            Dim shX As Integer
            Dim chZnak As Char
            ' The scan runs backwards so that each removal leaves the earlier positions valid.
            For shX = inPOC To 1 Step -1
                chZnak = Mid(stVAR, shX, 1)
                If chZnak < "0" Or chZnak > "9" Then
                    boBACK = False
                    stVAR = Mid(stVAR, 1, shX - 1) & Mid(stVAR, shX + 1)
                End If
            Next
            If boBACK = False Then MsgBox(FceTextJA("Nenumerická hodnota") & " !!!", MsgBoxStyle.Critical, stTITLE)
        End If
        stZnaky_OK = stVAR
        Return boBACK
    End Function
    ''' <summary>
    ''' Validates an integer within inIntOD..inIntDO and shows at most one error box. A non-digit
    ''' character makes the check fail even though digits remain. A failed parse, as for empty text
    ''' or a value too large for Integer, also fails. inINTback then gets inIntOD - 1, a value below
    ''' the range that callers can recognise. A number that parses but lies outside the range is
    ''' still returned, with False.
    ''' </summary>
    Public Function FceTextBox_NumCharIntOdDoOK(ByVal sender As Object _
                         , ByVal stTITLE As String _
                         , ByVal inIntOD As Integer _
                         , ByVal inIntDO As Integer _
                         , ByRef inINTback As Integer _
                         , Optional ByRef stZnaky_OK As String = "") As Boolean
        Dim inVAR As Integer
        Dim boBACK = True

        Dim stVAR As String = ""
        Dim boNUM As Boolean = FceTextBox_NumCharOK(sender, stTITLE, stVAR)
        If boNUM = False Then
            boBACK = False
            inVAR = inIntOD - 1
            GoTo Konec_
        ElseIf FceIntegerTryParseOK(stVAR, inVAR, -1) = False Then
            boBACK = False
            inVAR = inIntOD - 1
            MsgBox(FceTextJA("Nenumerická hodnota") & " !!!", MsgBoxStyle.Critical, stTITLE)
            GoTo Konec_
        End If

        If inVAR < inIntOD Or inVAR > inIntDO Then
            boBACK = False
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", MsgBoxStyle.Critical, stTITLE)
        End If
Konec_:
        inINTback = inVAR
        stZnaky_OK = stVAR
        Return boBACK
    End Function

    ''' <summary>
    ''' Validates a Single within reSingOD..reSingDO. Because FceSingleTryParseOK accepts empty text
    ''' as 0, a blank box passes whenever 0 lies inside the range. When the parse fails, reSINGback
    ''' is set to reSingOD - 0.01, just below the range.
    ''' </summary>
    Public Function FceTextBox_SingleOdDoOK(ByVal sender As Object _
                             , ByVal stTITLE As String _
                             , ByVal reSingOD As Single _
                             , ByVal reSingDO As Single _
                             , ByRef reSINGback As Single _
                             , Optional ByRef stRETback As String = "") As Boolean
        Dim reVAR As Single
        Dim stVAR As String = CType(sender, System.Windows.Forms.TextBox).Text
        Dim boBACK = True
        If FceSingleTryParseOK(stVAR, reVAR, -1) = False Then
            boBACK = False
            reVAR = reSingOD - 0.01
            CType(sender, System.Windows.Forms.TextBox).Text = stVAR
            MsgBox(FceTextJA("Nenumerická hodnota") & " !!!", MsgBoxStyle.Critical, stTITLE)
            GoTo Konec
        End If
        If reVAR < reSingOD Or reVAR > reSingDO Then
            boBACK = False
            CType(sender, System.Windows.Forms.TextBox).Text = stVAR
            MsgBox(FceTextJA("Nesprávná hodnota") & " !!!", MsgBoxStyle.Critical, stTITLE)
        End If
Konec:
        reSINGback = reVAR
        stRETback = stVAR
        Return boBACK
    End Function


    Public Function FceDDMMYYYY_HHSStoDateTimeOK(ByRef dtDateTimeBACK As Date _
                      , ByVal inDD As Integer _
                      , ByVal inMM As Integer _
                      , ByVal inYYYY As Integer _
                      , ByVal inHOD As Integer _
                      , ByVal inMIN As Integer _
                      ) As Boolean

        Dim boVE_MEZICH_OK As Boolean = False

        dtDateTimeBACK = Nothing


        Return boVE_MEZICH_OK
    End Function


    ''' <summary>
    ''' Pads the parts to "#dd/mm/yyyy#" and parses that string in exactly that layout, whatever the
    ''' current culture. On failure the result is Nothing and False is returned. For example, day 5
    ''' and month 3 are written as "05" and "03".
    ''' </summary>
    Public Function FceDDMMYYYYtoDateTimeOK(ByRef dtDateTimeBACK As Date _
                      , ByVal inDD As Integer _
                      , ByVal inMM As Integer _
                      , ByVal inYYYY As Integer) As Boolean

        Dim boVE_MEZICH_OK As Boolean = True
        Dim daBACK As Date
        Dim stVAR As String = "#" & Format(inDD, "00") & "/" & Format(inMM, "00") & "/" & Format(inYYYY, "0000") & "#"
        Try
            If Date.TryParseExact(stVAR, "\#dd/MM/yyyy\#", System.Globalization.CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.None, daBACK) = False Then
                daBACK = Nothing
                boVE_MEZICH_OK = False
            End If
        Catch ex As Exception
            daBACK = Nothing
            boVE_MEZICH_OK = False
        End Try
        dtDateTimeBACK = daBACK
        Return boVE_MEZICH_OK
    End Function
    ''' <summary>
    ''' Returns the 1-based position just after the first case-insensitive match of stSTR at or
    ''' after loPOCADR, or 0 when there is no match. For example, in "abcXYZdef" from position 1,
    ''' "xyz" is found at 4, so 4 + 3 = 7 is returned. loPOCADR must be at least 1, or InStr throws.
    ''' </summary>
    Public Function FceAdresaZaRet(ByVal loPOCADR As Long, ByVal stHTMLtext As String, ByVal stSTR As String) As Long
        Dim loADR As Long = 0, loPOZ As Long
        loPOZ = InStr(loPOCADR, stHTMLtext, stSTR, vbTextCompare)
        If loPOZ > 0 Then loADR = loPOZ + Len(stSTR)
        Return loADR
    End Function
    ''' <summary>
    ''' Reports which of two markers occurs first from loPOCADR onwards. A marker that is absent is
    ''' False. When both start at the same position, the longer marker wins, and stIDENT_ZAC1 wins
    ''' when both have the same length. For example, "&lt;td" and "&lt;tdx" both found at 10 give
    ''' boFIRST2 True.
    ''' </summary>
    Public Sub SubFirstString1or2(ByRef loPOCADR As Long, ByRef stHTMLtext As String _
                           , ByRef stIDENT_ZAC1 As String _
                           , ByRef stIDENT_ZAC2 As String _
                           , ByRef boFIRST1 As Boolean _
                           , ByRef boFIRST2 As Boolean)
        Dim loPOZ1 As Long = InStr(loPOCADR, stHTMLtext, stIDENT_ZAC1, vbTextCompare)
        Dim loPOZ2 As Long = InStr(loPOCADR, stHTMLtext, stIDENT_ZAC2, vbTextCompare)
        boFIRST1 = loPOZ1 > 0
        boFIRST2 = loPOZ2 > 0
        If boFIRST1 = True And boFIRST2 = True Then
            If loPOZ1 = loPOZ2 Then
                boFIRST1 = Len(stIDENT_ZAC1) >= Len(stIDENT_ZAC2)
                boFIRST2 = Len(stIDENT_ZAC1) < Len(stIDENT_ZAC2)
            Else
                boFIRST1 = loPOZ1 < loPOZ2
                boFIRST2 = loPOZ2 < loPOZ1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Finds the earliest of up to five markers from loPOCADR. byFIRST_RET gets its 1-based index
    ''' and loFIRST_ZAC gets its position. Empty optional markers count as absent. When nothing is
    ''' found, byFIRST_RET is 0 and loFIRST_ZAC keeps its previous value.
    ''' </summary>
    Public Sub SubFirstStringArr(ByRef loPOCADR As Long, ByRef stHTMLtext As String _
                           , ByRef byFIRST_RET As Byte _
                           , ByRef loFIRST_ZAC As Long _
                           , ByVal stIDENT1 As String _
                           , ByVal stIDENT2 As String _
                           , Optional ByVal stIDENT3 As String = "" _
                           , Optional ByVal stIDENT4 As String = "" _
                           , Optional ByVal stIDENT5 As String = "")
        Dim byFIRST As Byte
        Dim loPOZ1 As Long = InStr(loPOCADR, stHTMLtext, stIDENT1, vbTextCompare)
        Dim loPOZ2 As Long = InStr(loPOCADR, stHTMLtext, stIDENT2, vbTextCompare)
        Dim loPOZ3 As Long = IIf(stIDENT3 = "", 0, InStr(loPOCADR, stHTMLtext, stIDENT3, vbTextCompare))
        Dim loPOZ4 As Long = IIf(stIDENT4 = "", 0, InStr(loPOCADR, stHTMLtext, stIDENT4, vbTextCompare))
        Dim loPOZ5 As Long = IIf(stIDENT5 = "", 0, InStr(loPOCADR, stHTMLtext, stIDENT5, vbTextCompare))
        If loPOZ1 = 0 And loPOZ2 = 0 And loPOZ3 = 0 And loPOZ4 = 0 And loPOZ5 = 0 Then
            byFIRST = 0
        Else
            Dim loMIN As Long = 9999999
            ' The strict "<" test means that when two markers start at the same position, the
            ' lower index wins.
            If loPOZ1 > 0 And loPOZ1 < loMIN Then loMIN = loPOZ1 : byFIRST = 1 : loFIRST_ZAC = loPOZ1
            If loPOZ2 > 0 And loPOZ2 < loMIN Then loMIN = loPOZ2 : byFIRST = 2 : loFIRST_ZAC = loPOZ2
            If loPOZ3 > 0 And loPOZ3 < loMIN Then loMIN = loPOZ3 : byFIRST = 3 : loFIRST_ZAC = loPOZ3
            If loPOZ4 > 0 And loPOZ4 < loMIN Then loMIN = loPOZ4 : byFIRST = 4 : loFIRST_ZAC = loPOZ4
            If loPOZ5 > 0 And loPOZ5 < loMIN Then loMIN = loPOZ5 : byFIRST = 5 : loFIRST_ZAC = loPOZ5
        End If
        byFIRST_RET = byFIRST
    End Sub
    ''' <summary>
    ''' A cursor-based reader. It returns the text from loPOCADR up to the delimiter and moves the
    ''' cursor just past the delimiter. For example, on "a;b;c" with ";", successive calls give "a"
    ''' (cursor 3), then "b" (cursor 5), then "c".
    ''' </summary>
    Public Function StringTo(ByRef loPOCADR As Long, ByRef stHTMLtext As String, ByVal stSTR_Kon As String) As String
        Dim loPOZ As Long, stRET As String = ""
        loPOZ = InStr(loPOCADR, stHTMLtext, stSTR_Kon, vbTextCompare)
        ' When there is no delimiter, the rest of the text is returned and the cursor is set to 0.
        ' Callers must stop at 0, because passing 0 back into InStr throws.
        If loPOZ = 0 Then
            stRET = Mid(stHTMLtext, loPOCADR)
            loPOCADR = 0
        Else
            stRET = Mid(stHTMLtext, loPOCADR, loPOZ - loPOCADR)
            loPOCADR = loPOZ + stSTR_Kon.Length
        End If
        Return stRET
    End Function
    ''' <summary>
    ''' Returns the text between stSTR1 and stSTR2 from the cursor onwards and moves the cursor past
    ''' stSTR2. For example, on "&lt;b&gt;7&lt;/b&gt;" from 1 with "&lt;b&gt;" and "&lt;/b&gt;", the
    ''' start is 4 and the end 5, so "7" is returned with the cursor at 9. If either marker is
    ''' missing, the result is "" and the cursor is 0.
    ''' </summary>
    Public Function StringBetween12(ByRef loPOCADR As Long, ByRef stHTMLtext As String _
                           , ByVal stSTR1 As String _
                           , ByVal stSTR2 As String _
                           , Optional ByVal boAddStr2 As Boolean = False) As String
        On Error Resume Next
        If loPOCADR < 1 Then loPOCADR = 1
        Dim loADR1, loADR2 As Long, stBACK As String = ""
        ' An empty stSTR1 means the text is taken from the cursor itself.
        If stSTR1 = "" Then loADR1 = loPOCADR _
        Else loADR1 = InStr(loPOCADR, stHTMLtext, stSTR1, vbTextCompare)
        If loADR1 > 0 Then
            loADR1 = loADR1 + Len(stSTR1)
            loPOCADR = loADR1
            ' An empty stSTR2 means the text runs to the end, leaving the cursor at length + 1.
            If stSTR2 = "" Then loADR2 = Len(stHTMLtext) + 1 _
            Else loADR2 = InStr(loADR1, stHTMLtext, stSTR2, vbTextCompare)
            If loADR2 > 0 Then
                stBACK = Mid(stHTMLtext, loADR1, loADR2 - loADR1) & IIf(boAddStr2 = True, stSTR2, "")
                loPOCADR = loADR2 + Len(stSTR2)
                Return stBACK
            End If
        End If
        loPOCADR = 0
        Return stBACK

    End Function

    ''' <summary>
    ''' Locates stSTR2 first, then searches backwards for the nearest stSTR1 before it, so an
    ''' earlier stSTR1 cannot capture a longer span. For example, on "x&lt;td&gt;12&lt;/td&gt;" the
    ''' end is 8 and "&lt;td&gt;" is found at 2, giving "12" and a cursor of 13.
    ''' </summary>
    Public Function StringBetween21(ByRef loPOCADR As Long, ByRef stHTMLtext As String _
                           , ByVal stSTR1 As String _
                           , ByVal stSTR2 As String _
                           , Optional ByVal boAddStr1 As Boolean = False) As String
        On Error Resume Next
        If loPOCADR < 1 Then loPOCADR = 1
        Dim loADR1, loADR2 As Long, stBACK As String = ""
        loADR2 = InStr(loPOCADR, stHTMLtext, stSTR2, vbTextCompare)
        If loADR2 = 0 Then
            loPOCADR = 0
            Return stBACK
        End If
        loPOCADR = loADR2 - 1
        loADR1 = InStrRev(stHTMLtext, stSTR1, loPOCADR, vbTextCompare)
        If loADR1 > 0 Then
            stBACK = IIf(boAddStr1 = True, stSTR1, "") & Mid(stHTMLtext, loADR1 + Len(stSTR1), loADR2 - loADR1 - Len(stSTR1))
        End If
        ' The cursor moves past stSTR2 even when no stSTR1 precedes it, which returns "", so
        ' repeated calls still advance. Only a missing stSTR2 resets the cursor to 0.
        loPOCADR = loADR2 + Len(stSTR2)
        Return stBACK
    End Function


    ''' <summary>
    ''' After stSTR1, this takes text up to whichever of stSTR2 or stSTR3 comes first; a terminator
    ''' that is missing counts as the end of the text. The cursor is left on the terminator, not
    ''' past it, so the next search can start with it. boAddStr3 appends stSTR3 whichever terminator
    ''' matched. A missing stSTR1 gives "" and a cursor of 0.
    ''' </summary>
    Public Function StringFrom1To23(ByRef loPOCADR As Long, ByRef stHTMLtext As String _
                            , ByVal stSTR1 As String _
                            , ByVal stSTR2 As String _
                            , ByVal stSTR3 As String _
                            , Optional ByVal boAddStr3 As Boolean = False) As String
        On Error Resume Next
        If loPOCADR < 1 Then loPOCADR = 1
        Dim loADR1, loADR2, loADR3 As Long, stBACK As String = ""

        loADR1 = InStr(loPOCADR, stHTMLtext, stSTR1, vbTextCompare)
        If loADR1 > 0 Then
            loADR1 = loADR1 + Len(stSTR1)
            loPOCADR = loADR1
            loADR2 = InStr(loADR1, stHTMLtext, stSTR2, vbTextCompare)
            If loADR2 = 0 Then loADR2 = Len(stHTMLtext) + 1
            loADR3 = InStr(loADR1, stHTMLtext, stSTR3, vbTextCompare)
            If loADR3 = 0 Then loADR3 = Len(stHTMLtext) + 1
            If loADR2 < loADR3 Then
                stBACK = Mid(stHTMLtext, loADR1, loADR2 - loADR1) & IIf(boAddStr3 = True, stSTR3, "")
                loPOCADR = loADR2
                Return stBACK
            Else
                stBACK = Mid(stHTMLtext, loADR1, loADR3 - loADR1) & IIf(boAddStr3 = True, stSTR3, "")
                loPOCADR = loADR3
                Return stBACK
            End If
        End If
        loPOCADR = 0
        Return stBACK
    End Function

    ''' <summary>
    ''' Takes the text after stSTR1 up to stSTR2, or to the end of the text when stSTR2 is absent.
    ''' The cursor stays on stSTR2, or at length + 1, and is 0 only when stSTR1 is missing.
    ''' </summary>
    Public Function StringFrom1To2orEnd(ByRef loPOCADR As Long, ByRef stHTMLtext As String _
                           , ByVal stSTR1 As String _
                           , ByVal stSTR2 As String) As String
        On Error Resume Next
        If loPOCADR < 1 Then loPOCADR = 1
        Dim loADR1, loADR2 As Long, stBACK As String = ""
        loADR1 = InStr(loPOCADR, stHTMLtext, stSTR1, vbTextCompare)
        If loADR1 > 0 Then
            loADR1 = loADR1 + Len(stSTR1)
            loPOCADR = loADR1
            loADR2 = InStr(loADR1, stHTMLtext, stSTR2, vbTextCompare)
            If loADR2 = 0 Then loADR2 = Len(stHTMLtext) + 1
            stBACK = Mid(stHTMLtext, loADR1, loADR2 - loADR1)
            loPOCADR = loADR2
            Return stBACK
        End If
        loPOCADR = 0
        Return stBACK
    End Function

    ''' <summary>
    ''' Returns True when stTEXT2 is the closer match to stTEXT_TEST. Each text has its spaces
    ''' removed, its 3-character substrings are counted where they occur in the upper-cased test,
    ''' and that count is divided by the text's length. For example, "ABCD" scores 1/4 against
    ''' "xabcz" because only "ABC" occurs there, while "XYZ" scores 0, so the result is False.
    ''' </summary>
    Public Function FceVetsiShodaText2(ByVal stTEXT1 As String _
                                       , ByVal stTEXT2 As String _
                                       , ByVal stTEXT_TEST As String) As Boolean

        Dim byPOM As Byte
        stTEXT_TEST = UCase(stTEXT_TEST)
        stTEXT1 = Trim(Replace(stTEXT1, " ", ""))
        Dim byPOC1 As Byte = stTEXT1.Length
        stTEXT2 = Trim(Replace(stTEXT2, " ", ""))
        Dim byPOC2 As Byte = stTEXT2.Length

        Dim by1ZAC As Byte
        Dim by1POCzn As Byte = 0
        Dim by2POCzn As Byte = 0

        If byPOC1 >= 3 Then
            For by1ZAC = 1 To byPOC1 - 2
                If InStr(stTEXT_TEST, Mid(stTEXT1, by1ZAC, 3)) > 0 Then by1POCzn += 1
            Next by1ZAC
        End If
        If byPOC2 >= 3 Then
            For by1ZAC = 1 To byPOC2 - 2
                If InStr(stTEXT_TEST, Mid(stTEXT2, by1ZAC, 3)) > 0 Then by2POCzn += 1
            Next by1ZAC
        End If
        ' Dividing Bytes produces a Double, so an empty text gives 0/0 = NaN instead of an
        ' exception. Any comparison with NaN is False, so the function then returns False.
        Dim reZ1, reZ2 As Single
        Try
            reZ1 = by1POCzn / byPOC1
        Catch ex As Exception
            reZ1 = 0
        End Try
        Try
            reZ2 = by2POCzn / byPOC2
        Catch ex As Exception
            reZ2 = 0
        End Try

        Dim boBACK As Boolean = reZ2 > reZ1
        Return boBACK
    End Function


    ''' <summary>
    ''' Converts text to plain ASCII. It first rewrites the listed HTML entities, ignoring case,
    ''' then maps Czech and Slovak accented letters to their base letters and umlaut letters to
    ''' two-letter forms. For example, "Žďár" becomes "Zdar" and "Ö" becomes "OE". Characters not
    ''' listed pass through unchanged.
    ''' </summary>
    Public Function FceBezDiakritCZ(ByVal stSTR As String) As String
        Dim lX As Long, stZN As String, stRET As String = ""
        ' The entities are replaced before the character loop because each is several characters
        ' long and the loop examines only one character at a time.
        stSTR = Replace(stSTR, "&acute", "'", , , vbTextCompare)
        stSTR = Replace(stSTR, "&#214;", "OE", , , vbTextCompare)
        stSTR = Replace(stSTR, "&#220;", "UE", , , vbTextCompare)
        stSTR = Replace(stSTR, "&#223;", "ss", , , vbTextCompare)
        stSTR = Replace(stSTR, "&#228;", "a", , , vbTextCompare)
        stSTR = Replace(stSTR, "&#230;", "ae", , , vbTextCompare)
        stSTR = Replace(stSTR, "&#246;", "o", , , vbTextCompare)
        stSTR = Replace(stSTR, "&#252;", "ue", , , vbTextCompare)
        stSTR = Replace(stSTR, "&#231;", "c", , , vbTextCompare)

        For lX = 1 To Len(stSTR)
            stZN = Mid(stSTR, lX, 1)
            If stZN = "`" Then stZN = "'"
            If stZN = "ă" Then stZN = "a"
            Select Case stZN
                Case "á" : stZN = "a"
                Case "Á" : stZN = "A"
                Case "č" : stZN = "c"
                Case "Č" : stZN = "C"
                Case "ď" : stZN = "d"
                Case "Ď" : stZN = "D"
                Case "é" : stZN = "e"
                Case "ě" : stZN = "e"
                Case "É" : stZN = "E"
                Case "Ě" : stZN = "E"
                Case "í" : stZN = "i"
                Case "Í" : stZN = "I"
                Case "ĺ" : stZN = "l"
                Case "ľ" : stZN = "l"
                Case "Ĺ" : stZN = "L"
                Case "Ľ" : stZN = "L"
                Case "ň" : stZN = "n"
                Case "Ň" : stZN = "N"
                Case "ó" : stZN = "o"
                Case "Ó" : stZN = "O"
                Case "ř" : stZN = "r"
                Case "Ř" : stZN = "R"
                Case "š" : stZN = "s"
                Case "Š" : stZN = "S"
                Case "ť" : stZN = "t"
                Case "Ť" : stZN = "T"
                Case "ú" : stZN = "u"
                Case "ů" : stZN = "u"
                Case "Ú" : stZN = "U"
                Case "Ů" : stZN = "U"
                Case "ý" : stZN = "y"
                Case "Ý" : stZN = "Y"
                Case "ž" : stZN = "z"
                Case "Ž" : stZN = "Z"
                Case "ö" : stZN = "oe"
                Case "Ö" : stZN = "OE"
                Case "ő" : stZN = "oe"
                Case "Ő" : stZN = "OE"
                Case "ä" : stZN = "ae"
                Case "Ä" : stZN = "AE"
                Case "ü" : stZN = "ue"
                Case "Ü" : stZN = "UE"
            End Select
            stRET = stRET & stZN
        Next
        Return stRET
    End Function


    ''' <summary>
    ''' Walks text in which one accented letter occupies two characters. A character whose code is
    ''' between 195 and 197 is read together with the next character as a pair, and the pair is
    ''' replaced by an ASCII letter or letters from the tables below. Every other character is
    ''' copied unchanged. A pair that is not in the tables becomes "?".
    ''' </summary>
    Public Function FceBezDiakritCZ_UTF8(ByVal stRET As String) As String
        Dim by1 As Byte, by2 As Byte
        Dim inZAC As Integer = 1
        Dim inKON As Integer = Len(stRET)
        Dim stVAR As String = ""
        While inZAC <= inKON
            ' The final character is always copied as it is, because no second character follows
            ' it to form a pair.
            If inZAC = inKON Then
                stVAR = stVAR & Mid(stRET, inZAC, 1)
                inZAC = inZAC + 1
            Else
                by1 = Asc(Mid(stRET, inZAC, 1))
                If by1 < 195 Or by1 > 197 Then
                    stVAR = stVAR & Mid(stRET, inZAC, 1)
                    inZAC = inZAC + 1
                Else
                    ' The step of two consumes both characters of the pair, so the second
                    ' character is never examined again on its own.
                    by2 = Asc(Mid(stRET, inZAC + 1, 1))
                    inZAC = inZAC + 2
                    If by1 = 195 Then
                        Select Case by2
                            Case 129 : stVAR = stVAR & "A"
                            Case 137 : stVAR = stVAR & "E"
                            Case 141 : stVAR = stVAR & "I"
                            Case 147 : stVAR = stVAR & "O"
                            Case 154 : stVAR = stVAR & "U"
                            Case 157 : stVAR = stVAR & "Y"
                            Case 161 : stVAR = stVAR & "a"
                            Case 169 : stVAR = stVAR & "e"
                            Case 173 : stVAR = stVAR & "i"
                            Case 179 : stVAR = stVAR & "o"
                            Case 182 : stVAR = stVAR & "oe"
                            Case 186 : stVAR = stVAR & "u"
                            Case 189 : stVAR = stVAR & "y"
                            Case Else
                                If by2 = 164 Then
                                    stVAR = stVAR & "ae"
                                ElseIf by2 = 133 Then
                                    stVAR = stVAR & "A"
                                ElseIf by2 = 135 Then
                                    stVAR = stVAR & "C"
                                ElseIf by2 = 150 Then
                                    stVAR = stVAR & "OE"
                                ElseIf by2 = 159 Then
                                    stVAR = stVAR & "ss"
                                ElseIf by2 = 162 Then
                                    stVAR = stVAR & "a"
                                ElseIf by2 = 163 Then
                                    stVAR = stVAR & "a"
                                ElseIf by2 = 165 Then
                                    stVAR = stVAR & "a"
                                ElseIf by2 = 166 Then
                                    stVAR = stVAR & "ae"
                                ElseIf by2 = 167 Then
                                    stVAR = stVAR & "c"
                                ElseIf by2 = 168 Then
                                    stVAR = stVAR & "e"
                                ElseIf by2 = 170 Then
                                    stVAR = stVAR & "e"
                                ElseIf by2 = 177 Then
                                    stVAR = stVAR & "n"
                                ElseIf by2 = 180 Then
                                    stVAR = stVAR & "o"
                                ElseIf by2 = 181 Then
                                    stVAR = stVAR & "o"
                                ElseIf by2 = 184 Then
                                    stVAR = stVAR & "o"
                                ElseIf by2 = 188 Then
                                    stVAR = stVAR & "ue"
                                Else
                                    ' When boVyvojProstr is True, Stop halts execution here.
                                    If boVyvojProstr = True Then Stop
                                    stVAR = stVAR & "?"
                                End If
                        End Select
                    ElseIf by1 = 196 Then
                        Select Case by2
                            Case 140 : stVAR = stVAR & "C"
                            Case 141 : stVAR = stVAR & "c"
                            Case 142 : stVAR = stVAR & "D"
                            Case 143 : stVAR = stVAR & "d"
                            Case 154 : stVAR = stVAR & "E"
                            Case 155 : stVAR = stVAR & "e"
                            Case Else
                                If boVyvojProstr = True Then Stop
                                stVAR = stVAR & "?"
                        End Select
                    ElseIf by1 = 197 Then
                        Select Case by2
                            Case 135 : stVAR = stVAR & "N"
                            Case 136 : stVAR = stVAR & "n"
                            Case 152 : stVAR = stVAR & "R"
                            Case 153 : stVAR = stVAR & "r"
                            Case 160 : stVAR = stVAR & "S"
                            Case 161 : stVAR = stVAR & "s"
                            Case 164 : stVAR = stVAR & "T"
                            Case 165 : stVAR = stVAR & "t"
                            Case 174 : stVAR = stVAR & "U"
                            Case 175 : stVAR = stVAR & "u"
                            Case 189 : stVAR = stVAR & "Z"
                            Case 190 : stVAR = stVAR & "z"
                            Case Else
                                If boVyvojProstr = True Then Stop
                                stVAR = stVAR & "?"
                        End Select
                    End If
                End If
            End If
        End While
        FceBezDiakritCZ_UTF8 = stVAR
    End Function

    ''' <summary>
    ''' Opens stSPEC_TXT in Notepad from the parent of the system directory and blocks this thread
    ''' until the user closes Notepad. Any failure to start the program is ignored.
    ''' </summary>
    Public Sub SubNotePAD_ZobrEdit(ByVal stSPEC_TXT As String)
        Dim stSystemPath As String = IO.Directory.GetParent(Environment.SystemDirectory).FullName
        Try
            Dim proc As Process = Process.Start(IO.Path.Combine(stSystemPath, "NotePad.EXE"), stSPEC_TXT)
            proc.WaitForExit()
            proc.Close()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' These two fields are shared by CekatMSec and the thread it starts. Each call resets them, so
    ''' only one wait can be tracked at a time.
    ''' </summary>
    Dim inMSec As Integer
    Dim boWeiterGehts As Boolean = False

    ''' <summary>
    ''' Waits about inMiliSEC milliseconds without freezing the form. A background thread sleeps and
    ''' then sets the flag, while this loop keeps calling DoEvents, so UI events, including
    ''' re-entrant clicks, are processed during the wait.
    ''' </summary>
    Public Sub CekatMSec(ByVal inMiliSEC As Integer)
        inMSec = inMiliSEC
        boWeiterGehts = False
        Dim th As New System.Threading.Thread(AddressOf Warten)
        th.Start()
        Do
            Application.DoEvents()
        Loop While boWeiterGehts = False
    End Sub


    ''' <summary>
    ''' Runs on the worker thread started by CekatMSec, and setting the flag is what ends the
    ''' caller's loop.
    ''' </summary>
    Private Sub Warten()
        System.Threading.Thread.Sleep(inMSec)
        boWeiterGehts = True
    End Sub


    ''' <summary>
    ''' Pairs a string Key with a Long idAut. Both are set by the constructor and can be changed
    ''' later.
    ''' </summary>
    Public Class clsRadekStrLong
        Private _Key As String
        Property Key() As String
            Get
                Return _Key
            End Get
            Set(ByVal vNewValue As String)
                _Key = vNewValue
            End Set
        End Property
        Private _idAut As Long
        Property idAut() As Long
            Get
                Return _idAut
            End Get
            Set(ByVal vNewValue As Long)
                _idAut = vNewValue
            End Set
        End Property
        Sub New(ByVal lKey As String, ByVal lidAut As Long)
            _Key = lKey
            _idAut = lidAut
        End Sub
    End Class

    ''' <summary>
    ''' Holds two strings set by the constructor, each readable and writable through its own
    ''' property.
    ''' </summary>
    Public Class clsRadek2xStr
        Private _stString1 As String
        Property stString1() As String
            Get
                Return _stString1
            End Get
            Set(ByVal vNewValue As String)
                _stString1 = vNewValue
            End Set
        End Property

        Private _stString2 As String
        Property stString2() As String
            Get
                Return _stString2
            End Get
            Set(ByVal vNewValue As String)
                _stString2 = vNewValue
            End Set
        End Property

        Sub New(ByVal stString1 As String, ByVal stString2 As String)
            _stString1 = stString1
            _stString2 = stString2
        End Sub
    End Class

    ''' <summary>
    ''' Holds three strings set by the constructor, each with its own read-write property.
    ''' </summary>
    Public Class clsRadek3xStr
        Private _stString1 As String
        Property stString1() As String
            Get
                Return _stString1
            End Get
            Set(ByVal vNewValue As String)
                _stString1 = vNewValue
            End Set
        End Property

        Private _stString2 As String
        Property stString2() As String
            Get
                Return _stString2
            End Get
            Set(ByVal vNewValue As String)
                _stString2 = vNewValue
            End Set
        End Property

        Private _stString3 As String
        Property stString3() As String
            Get
                Return _stString3
            End Get
            Set(ByVal vNewValue As String)
                _stString3 = vNewValue
            End Set
        End Property

        Sub New(ByVal stString1 As String, ByVal stString2 As String, ByVal stString3 As String)
            _stString1 = stString1
            _stString2 = stString2
            _stString3 = stString3
        End Sub
    End Class

End Module
