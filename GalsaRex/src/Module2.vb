' Gathers file and database helpers that all work through shared module-level state: paths go in f
' and FileLoc1, query text in Data, the connection in cNn1, and results in rs, rs1 and various
' flags. AccessGNM6db, AccessUBSdb, UseDb, JB2db and JB2db_ each open cNn1 on an Access database
' with a stored password. Each runs whatever query a caller has already put in Data, persists the
' recordset to a .dbx file under the application's Db folder, then closes both. Callers must
' therefore set Data (and, for UseDb, FileName1) first. Other routines save and restore text in
' temp files, map book codes to and from numbers, check for installed databases and a running
' dictionary process, and write rows of an open recordset to a text file.
Imports ADODB

Module Module2

    ''' <summary>
    ''' Writes CV to the temp text file, then rewrites MyReadDb00.ini with the fixed digit string,
    ''' one character per line, 15 lines in all; OpenMode.Output truncates both files first.
    ''' </summary>
    Public Sub SaveJB2fCV_()
        f = My.Application.Info.DirectoryPath & "\temp\myJB2fCV.txt"
        fileNo = FreeFile()
        FileOpen(fileNo, f, OpenMode.Output)
        Print(fileNo, CV & vbCrLf)
        FileClose(fileNo)

        f = My.Application.Info.DirectoryPath & "\db\ini\MyReadDb00.ini"
        fileNo = FreeFile()
        FileOpen(fileNo, f, OpenMode.Output)
        Dt = "111000000110000"
        ' Print adds no line ending itself, so the vbCrLf puts each character on its own line; the
        ' first three lines read 1, 1, 1.
        For J = 1 To Len(Dt)
            b = Mid$(Dt, J, 1)
            Print(fileNo, b & vbCrLf)
        Next J
        FileClose(fileNo)
    End Sub

    ''' <summary>
    ''' Does the same as the first half of SaveJB2fCV_ and leaves the ini file untouched; LoadJB2fCV
    ''' reads this file back.
    ''' </summary>
    Public Sub SaveJB2fCV()
        f = My.Application.Info.DirectoryPath & "\temp\myJB2fCV.txt"
        fileNo = FreeFile()
        FileOpen(fileNo, f, OpenMode.Output)
        Print(fileNo, CV & vbCrLf)
        FileClose(fileNo)
    End Sub

    Public Sub LoadJB2fCV()
        f = My.Application.Info.DirectoryPath & "\temp\myJB2fCV.txt"
        ' On first run the file is created holding "Mat 1:1", so the read below finds a line.
        If My.Computer.FileSystem.FileExists(f) = False Then
            fileNo = FreeFile()
            FileOpen(fileNo, f, OpenMode.Output)
            Print(fileNo, "Mat 1:1" & vbCrLf)
            FileClose(fileNo)
        End If

        fileNo = FreeFile()
        FileOpen(fileNo, f, OpenMode.Input)
        ' Every line is read, but each one overwrites fCV, so only the last line survives; a file
        ' with no lines leaves fCV at whatever it held before.
        Do While Not EOF(fileNo)
            fCV = LineInput(fileNo)
        Loop
        FileClose(fileNo)

        ' ValueON follows the ON button only when oMrDb is 1; otherwise it keeps its previous
        ' value.
        If oMrDb = 1 Then
            If WINrDb0.ONButton.Checked = True Then
                ValueON = True
            Else
                ValueON = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks for the QualenixDic2008 folder beside the application's own folder. instQualenix ends
    ''' False when Odainfo.mdb is missing or when the first row's F2 equals "jcbr", and True
    ''' otherwise.
    ''' </summary>
    Public Sub CheckQualenixDic()
        Dt = My.Application.Info.DirectoryPath
        i = 1
        Dim l1 As Long
        Do
            ' Scans for the last path separator (a backslash on Windows), so f becomes the parent
            ' folder with its trailing separator, e.g. "C:\Apps\JB2" gives "C:\Apps\". With no
            ' separator at all, l1 stays 0 and f is empty.
            L = InStr(CInt(i), Dt, IO.Path.DirectorySeparatorChar, CompareMethod.Text)
            If L = 0 Then Exit Do
            l1 = L
            i = L + 1
        Loop
        f = Left$(Dt, CInt(l1))
        ' The executable path is set before the existence check, so it holds a value even when
        ' instQualenix turns False.
        FileLocQualenix = f & "QualenixDic2008\QualenixDic2008.exe"
        If My.Computer.FileSystem.FileExists(f & "QualenixDic2008\help\support\Odainfo.mdb") = False Then
            instQualenix = False
            Exit Sub
        End If

        FileLoc0 = f & "QualenixDic2008\help\support\Odainfo.mdb"
        Data = "select * From info Where ID > 0"
        v = PassW3
        ' cNn1 is the shared connection that the other database routines reuse; it is closed at
        ' the end here so that they can reopen it.
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc0
            .Properties("Data Source").Value = v
            v = PassW3
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With

        rs = cNn1.Execute(Data)
        ' Reads exactly 12 rows into DtF1 and DtF2 at indices 1 to 12. The table needs at least 12
        ' rows with ID > 0, since reading fields after moving past the last row raises an ADO
        ' error.
        For i = 1 To 12
            DtF1(CInt(i)) = CStr(rs.Fields("F1").Value)
            DtF2(CInt(i)) = CStr(rs.Fields("F2").Value)
            rs.MoveNext()
        Next i
        rs.Close()
        cNn1.Close()

        ' Only the first row's F2 value decides instQualenix, even though all 12 rows are loaded.
        If DtF2(1) = "jcbr" Then
            instQualenix = False
        Else
            instQualenix = True
        End If
    End Sub

    ''' <summary>
    ''' Turns the three-letter code in bk into its position from 1 to 66; for example, "Exo" gives 2
    ''' and "Rev" gives 66. Any other code leaves CVN unchanged.
    ''' </summary>
    Public Sub CheckBk()
        Select Case bk
            Case "Gen" : CVN = 1
            Case "Exo" : CVN = 2
            Case "Lev" : CVN = 3
            Case "Num" : CVN = 4
            Case "Deu" : CVN = 5
            Case "Jos" : CVN = 6
            Case "Jdg" : CVN = 7
            Case "Rut" : CVN = 8
            Case "1Sa" : CVN = 9
            Case "2Sa" : CVN = 10
            Case "1Ki" : CVN = 11
            Case "2Ki" : CVN = 12
            Case "1Ch" : CVN = 13
            Case "2Ch" : CVN = 14
            Case "Ezr" : CVN = 15
            Case "Neh" : CVN = 16
            Case "Est" : CVN = 17
            Case "Job" : CVN = 18
            Case "Psa" : CVN = 19
            Case "Pro" : CVN = 20
            Case "Ecc" : CVN = 21
            Case "Sol" : CVN = 22
            Case "Isa" : CVN = 23
            Case "Jer" : CVN = 24
            Case "Lam" : CVN = 25
            Case "Eze" : CVN = 26
            Case "Dan" : CVN = 27
            Case "Hos" : CVN = 28
            Case "Joe" : CVN = 29
            Case "Amo" : CVN = 30
            Case "Oba" : CVN = 31
            Case "Jon" : CVN = 32
            Case "Mic" : CVN = 33
            Case "Nah" : CVN = 34
            Case "Hab" : CVN = 35
            Case "Zep" : CVN = 36
            Case "Hag" : CVN = 37
            Case "Zec" : CVN = 38
            Case "Mal" : CVN = 39
            Case "Mat" : CVN = 40
            Case "Mar" : CVN = 41
            Case "Luk" : CVN = 42
            Case "Joh" : CVN = 43
            Case "Act" : CVN = 44
            Case "Rom" : CVN = 45
            Case "1Co" : CVN = 46
            Case "2Co" : CVN = 47
            Case "Gal" : CVN = 48
            Case "Eph" : CVN = 49
            Case "Phi" : CVN = 50
            Case "Col" : CVN = 51
            Case "1Th" : CVN = 52
            Case "2Th" : CVN = 53
            Case "1Ti" : CVN = 54
            Case "2Ti" : CVN = 55
            Case "Tit" : CVN = 56
            Case "Phm" : CVN = 57
            Case "Heb" : CVN = 58
            Case "Jam" : CVN = 59
            Case "1Pe" : CVN = 60
            Case "2Pe" : CVN = 61
            Case "1Jo" : CVN = 62
            Case "2Jo" : CVN = 63
            Case "3Jo" : CVN = 64
            Case "Jud" : CVN = 65
            Case "Rev" : CVN = 66
        End Select
    End Sub

    ''' <summary>
    ''' Reverses CheckBk for 40 to 66 only, reading the number from the shared i; values outside
    ''' that range leave bk as it was.
    ''' </summary>
    Public Sub setNtbk()
        Select Case i
            Case 40 : bk = "Mat"
            Case 41 : bk = "Mar"
            Case 42 : bk = "Luk"
            Case 43 : bk = "Joh"
            Case 44 : bk = "Act"
            Case 45 : bk = "Rom"
            Case 46 : bk = "1Co"
            Case 47 : bk = "2Co"
            Case 48 : bk = "Gal"
            Case 49 : bk = "Eph"
            Case 50 : bk = "Phi"
            Case 51 : bk = "Col"
            Case 52 : bk = "1Th"
            Case 53 : bk = "2Th"
            Case 54 : bk = "1Ti"
            Case 55 : bk = "2Ti"
            Case 56 : bk = "Tit"
            Case 57 : bk = "Phm"
            Case 58 : bk = "Heb"
            Case 59 : bk = "Jam"
            Case 60 : bk = "1Pe"
            Case 61 : bk = "2Pe"
            Case 62 : bk = "1Jo"
            Case 63 : bk = "2Jo"
            Case 64 : bk = "3Jo"
            Case 65 : bk = "Jud"
            Case 66 : bk = "Rev"
        End Select
    End Sub

    ''' <summary>
    ''' For the 27 codes from "Mat" to "Rev", sets CVN to the same number CheckBk gives, plus fixed
    ''' LCP and LVS values per code; for example, "Gal" gives 48, 6 and 24. Other codes change none
    ''' of the three.
    ''' </summary>
    Public Sub CVCH()
        Select Case bk
            Case "Mat" : CVN = 40 : LCP = 28 : LVS = 25
            Case "Mar" : CVN = 41 : LCP = 16 : LVS = 45
            Case "Luk" : CVN = 42 : LCP = 24 : LVS = 80
            Case "Joh" : CVN = 43 : LCP = 21 : LVS = 51
            Case "Act" : CVN = 44 : LCP = 28 : LVS = 26
            Case "Rom" : CVN = 45 : LCP = 16 : LVS = 32
            Case "1Co" : CVN = 46 : LCP = 16 : LVS = 31
            Case "2Co" : CVN = 47 : LCP = 13 : LVS = 24
            Case "Gal" : CVN = 48 : LCP = 6 : LVS = 24
            Case "Eph" : CVN = 49 : LCP = 6 : LVS = 23
            Case "Phi" : CVN = 50 : LCP = 4 : LVS = 30
            Case "Col" : CVN = 51 : LCP = 4 : LVS = 29
            Case "1Th" : CVN = 52 : LCP = 5 : LVS = 10
            Case "2Th" : CVN = 53 : LCP = 3 : LVS = 12
            Case "1Ti" : CVN = 54 : LCP = 6 : LVS = 20
            Case "2Ti" : CVN = 55 : LCP = 4 : LVS = 18
            Case "Tit" : CVN = 56 : LCP = 3 : LVS = 16
            Case "Phm" : CVN = 57 : LCP = 1 : LVS = 25
            Case "Heb" : CVN = 58 : LCP = 13 : LVS = 14
            Case "Jam" : CVN = 59 : LCP = 5 : LVS = 27
            Case "1Pe" : CVN = 60 : LCP = 5 : LVS = 25
            Case "2Pe" : CVN = 61 : LCP = 3 : LVS = 21
            Case "1Jo" : CVN = 62 : LCP = 5 : LVS = 10
            Case "2Jo" : CVN = 63 : LCP = 1 : LVS = 13
            Case "3Jo" : CVN = 64 : LCP = 1 : LVS = 15
            Case "Jud" : CVN = 65 : LCP = 1 : LVS = 25
            Case "Rev" : CVN = 66 : LCP = 22 : LVS = 20
        End Select
    End Sub

    ''' <summary>
    ''' Data must already hold the query text. The recordset is persisted to DataGNM6.dbx in ADTG
    ''' format, so it can be reopened later without this connection.
    ''' </summary>
    Public Sub AccessGNM6db()
        FileName1 = "GNM6.mdb"
        FileLoc1 = DbDirPath & FileName1
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc1
            .Properties("Data Source").Value = v
            v = PassW1
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With

        rs = cNn1.Execute(Data)

        f = My.Application.Info.DirectoryPath & "\Db\DataGNM6.dbx"
        ' ADO's Recordset.Save fails when the target file already exists, so any old copy is
        ' deleted first.
        If System.IO.File.Exists(f) Then Kill(f)
        rs.Save(f, PersistFormatEnum.adPersistADTG)

        rs.Close()
        cNn1.Close()
    End Sub

    ''' <summary>
    ''' Follows the same flow as AccessGNM6db but uses UBS.mdb with PassW2 and saves to Data2.dbx.
    ''' </summary>
    Public Sub AccessUBSdb()
        FileName1 = "UBS.mdb"
        FileLoc1 = DbDirPath & FileName1
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc1
            .Properties("Data Source").Value = v
            v = PassW2
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With

        rs = cNn1.Execute(Data)

        f = My.Application.Info.DirectoryPath & "\Db\Data2.dbx"
        If System.IO.File.Exists(f) Then Kill(f)
        rs.Save(f, PersistFormatEnum.adPersistADTG)

        rs.Close()
        cNn1.Close()
    End Sub

    ''' <summary>
    ''' Unlike the other routines, the database comes from the JB2017 folder under the configured
    ''' SolmetixPath, and the caller must set FileName1; the result goes to Data.dbx.
    ''' </summary>
    Public Sub UseDb()
        strJB1Path = My.Settings.SolmetixPath & "\JB2017"
        FileLoc1 = strJB1Path & "\Db\" & FileName1
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc1
            .Properties("Data Source").Value = v
            v = PassW1
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With

        rs = cNn1.Execute(Data)

        f = My.Application.Info.DirectoryPath & "\Db\Data.dbx"
        If System.IO.File.Exists(f) Then Kill(f)
        rs.Save(f, PersistFormatEnum.adPersistADTG)

        rs.Close()
        cNn1.Close()
    End Sub

    ''' <summary>
    ''' Identical to JB2db except that it uses rs1 and writes DataJB2_.dbx, so whatever rs currently
    ''' holds is not replaced.
    ''' </summary>
    Public Sub JB2db_()
        FileName1 = "JB2db.mdb"
        FileLoc1 = DbDirPath & FileName1
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc1
            .Properties("Data Source").Value = v
            v = PassW1
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With

        rs1 = cNn1.Execute(Data)

        f = My.Application.Info.DirectoryPath & "\Db\DataJB2_.dbx"
        If System.IO.File.Exists(f) Then Kill(f)
        rs1.Save(f, PersistFormatEnum.adPersistADTG)

        rs1.Close()
        cNn1.Close()
    End Sub

    ''' <summary>
    ''' Runs Data against JB2db.mdb with PassW1 and saves the result to DataJB2.dbx through the
    ''' shared rs.
    ''' </summary>
    Public Sub JB2db()
        FileName1 = "JB2db.mdb"
        FileLoc1 = DbDirPath & FileName1
        With cNn1
            .Provider = "Microsoft.Jet.OLEDB.4.0"
            v = FileLoc1
            .Properties("Data Source").Value = v
            v = PassW1
            .Properties("Jet OLEDB:Database Password").Value = v
            .Open()
        End With

        rs = cNn1.Execute(Data)

        f = My.Application.Info.DirectoryPath & "\Db\DataJB2.dbx"
        If System.IO.File.Exists(f) Then Kill(f)
        rs.Save(f, PersistFormatEnum.adPersistADTG)

        rs.Close()
        cNn1.Close()
    End Sub

    ''' <summary>
    ''' Records in DtNo(1) to DtNo(9) whether each of nine .mdb files exists in the JB2017 Db
    ''' folder, in the order KUG, SNK3, SKD, NKJ, TEV, KJV, NIV, SNK, LIB. Afterwards i is 10 and
    ''' FileName1 is "LIB.mdb", which UseDb would pick up if it were called next.
    ''' </summary>
    Public Sub CheckDb_JB1st()
        strJB1Path = My.Settings.SolmetixPath & "\JB2017"
        FileLoc1 = strJB1Path & "\Db\" & FileName1

        i = 1
        FileName1 = "KUG.mdb"
        FileLoc1 = strJB1Path & "\Db\" & FileName1
        DtNo(i) = My.Computer.FileSystem.FileExists(FileLoc1)
        i += 1
        FileName1 = "SNK3.mdb"
        FileLoc1 = strJB1Path & "\Db\" & FileName1
        DtNo(i) = My.Computer.FileSystem.FileExists(FileLoc1)
        i += 1
        FileName1 = "SKD.mdb"
        FileLoc1 = strJB1Path & "\Db\" & FileName1
        DtNo(i) = My.Computer.FileSystem.FileExists(FileLoc1)
        i += 1
        FileName1 = "NKJ.mdb"
        FileLoc1 = strJB1Path & "\Db\" & FileName1
        DtNo(i) = My.Computer.FileSystem.FileExists(FileLoc1)
        i += 1
        FileName1 = "TEV.mdb"
        FileLoc1 = strJB1Path & "\Db\" & FileName1
        DtNo(i) = My.Computer.FileSystem.FileExists(FileLoc1)
        i += 1
        FileName1 = "KJV.mdb"
        FileLoc1 = strJB1Path & "\Db\" & FileName1
        DtNo(i) = My.Computer.FileSystem.FileExists(FileLoc1)
        i += 1
        FileName1 = "NIV.mdb"
        FileLoc1 = strJB1Path & "\Db\" & FileName1
        DtNo(i) = My.Computer.FileSystem.FileExists(FileLoc1)
        i += 1
        FileName1 = "SNK.mdb"
        FileLoc1 = strJB1Path & "\Db\" & FileName1
        DtNo(i) = My.Computer.FileSystem.FileExists(FileLoc1)
        i += 1
        FileName1 = "LIB.mdb"
        FileLoc1 = strJB1Path & "\Db\" & FileName1
        DtNo(i) = My.Computer.FileSystem.FileExists(FileLoc1)
        i += 1
    End Sub

    ''' <summary>
    ''' Expects rs to be open at its first row with at least n rows. It writes one line per row to
    ''' ConDb.txt and closes rs but not the connection; CV ends up holding the last row's CV value.
    ''' </summary>
    Public Sub MkConDb()
        f = My.Application.Info.DirectoryPath & "\temp\ConDb.txt"
        If System.IO.File.Exists(f) Then Kill(f)
        fileNo = FreeFile()
        FileOpen(fileNo, f, OpenMode.Output)
        Dim cID As String

        For i = 1 To n
            cID = LTrim(RTrim(rs.Fields("ID").Value.ToString))
            ' The checks run in order, and each result is longer than any later check expects, so
            ' at most one applies: "42" becomes "000042", and an ID of six or more characters is
            ' left as is.
            If Len(cID) = 1 Then cID = "00000" & cID
            If Len(cID) = 2 Then cID = "0000" & cID
            If Len(cID) = 3 Then cID = "000" & cID
            If Len(cID) = 4 Then cID = "00" & cID
            If Len(cID) = 5 Then cID = "0" & cID
            Dt1 = rs.Fields("CV").Value
            CV = Dt1
            Dt2 = rs.Fields("GkT").Value
            Dt3 = rs.Fields("GkR").Value
            Dt4 = rs.Fields("Mp").Value
            Dt5 = rs.Fields("Jp").Value
            Dt6 = rs.Fields("JMp").Value
            ' The seven values are joined with Tb, including one after the last field, so each
            ' line ends with Tb before the CRLF.
            Dt = cID & Tb & Dt1 & Tb & Dt2 & Tb & Dt3 & Tb & Dt4 & Tb & Dt5 & Tb & Dt6 & Tb
            Print(fileNo, Dt & vbCrLf)
            rs.MoveNext()
        Next i
        rs.Close()

        FileClose(fileNo)
    End Sub

    ''' <summary>
    ''' Sets QualenixDicActive from whether any running process name contains "QualenixDic2007",
    ''' ignoring case.
    ''' </summary>
    Public Sub CheckJBexe()
        Dim allPs() As Diagnostics.Process = Diagnostics.Process.GetProcesses()
        Dim AP As String = String.Empty
        For Each p As Diagnostics.Process In allPs
            ' Names are joined with newlines into one string so that a single InStr covers them
            ' all; because this is a substring test, a longer name that contains the text also
            ' matches.
            AP &= p.ProcessName & Environment.NewLine
        Next

        If InStr(AP, "QualenixDic2007", CompareMethod.Text) <> 0 Then
            QualenixDicActive = True
        Else
            QualenixDicActive = False
        End If

    End Sub

End Module
