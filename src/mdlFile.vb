' Saves and loads the tool's settings as a comma-separated text file, plus a second small file
' that holds only the COM port number. Every record after the three-field header has four fields:
' the value, a name label, a description and an index, which is 0 for single values. The loaders
' read each value into its shared variable and throw the other three fields away into the ioo
' array, so the read order must match the write order field for field. All four routines use file
' number 1 and close it at their end, including after an error jump.
Option Strict Off
Option Explicit On

Module mdlFile
	
    ' モジュール   : 共通関数モジュール
    ' 　　      ファイルアクセス関係
    ' Ver 1.00 Date 96.05.21

	'**********************
	' パラメエータファイル保存
	'****************
    Public Function SavePref(ByRef fln As String) As String

        Dim iii As Short
        Dim FICHR As String

        ' The result stays "" unless every write succeeds. That covers a refused read-only file,
        ' an error while writing, and an empty name.
        SavePref = ""
        ' The last 15 characters are exactly the length of "InitialFile.csv", so any path ending
        ' in that name is refused just like a read-only file.
        FICHR = Right(fln, 15) '
        If fln <> "" Then
            ' The read-only check only applies when the file already exists; a new file name goes
            ' straight to writing.
            If Dir(fln) <> "" Then
                If (GetAttr(fln) And FileAttribute.ReadOnly) Or (FICHR = "InitialFile.csv") Then
                    MsgBox("指定したファイルは読取専用です" & vbCrLf & "他のファイルを選択して下さい", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
                    Exit Function
                End If
            End If

            ' Any error from here jumps to savecate, which skips the assignment of the file name
            ' to the result and only closes the file.
            On Error GoTo savecate

            FileOpen(1, fln, OpenMode.Output)

            ' The header holds three fields: a timestamp (year, a space, then month, day, hour and
            ' minute joined by dots with no zero padding), the FileText text that LoadPref
            ' returns, and a title. LoadPref checks the title's first two characters.
            WriteLine(1, Year(Now) & " " & Month(Now) & "." & DateAndTime.Day(Now) & "." & Hour(Now) & "." & Minute(Now), frmMon.FileText.Text, "M_TOLINE Ethernetサポートツール設定ファイル")
            WriteLine(1, frmMon.Left, "PosX", "画面現在位置Xの保存", 0)
            WriteLine(1, frmMon.Top, "PosY", "画面現在位置Yの保存", 0)
            WriteLine(1, ComPortNum, "ComPortNum", "サポートツール通信COMポートNo.", 0)
            WriteLine(1, TolmodVr, "TolmodVr,", "多重モード設定 0/1/2:マスタ無/有/オフライン", 0)
            WriteLine(1, EndADDVr, "EndADDVr", "多重最終局チャネル 0~255", 0)
            WriteLine(1, ToltypeVr, "ToltypeVr", "多重伝送速度 0/1/2:H/L/C-Typ", 0)
            ' A constant 0 fills the SlbATCVr slot. LoadPref reads it into a spare variable and
            ' then forces SlbATCVr to 0 anyway.
            WriteLine(1, 0, "SlbATCVr", "多重子局自動設定", 0)

            ' There are 128 records, and the index field carries iii so the lines can be told
            ' apart in the file.
            For iii = 0 To 127
                WriteLine(1, SlbStDtVr(iii), "SlbStDtVr(ii)", "多重子局設定データ  ii=", iii)
            Next iii

            WriteLine(1, LineEstVr, "LineEstVr", "多重子局回線確立 スキャン数 0~1000", 0)

            ' This writes 256 rows times 2 columns, 512 records in all, with column 0 and column 1
            ' interleaved per row. LoadPref must read them in the same interleaved order.
            For iii = 0 To 255
                WriteLine(1, ToLnDmAr(iii, 0), "ToLnDmAr(ii,0)", "多重受信データ監視 2Word*256条件  ii=", iii)
                WriteLine(1, ToLnDmAr(iii, 1), "ToLnDmAr(ii,1)", "多重受信データ監視 2Word*256条件  ii=", iii)
            Next iii

            WriteLine(1, EthProtSel, "EthProtSel", "プロトコル選択", 0)
            WriteLine(1, EthTxItv, "EthTxItv", "Ethernet送信間隔", 0)
            WriteLine(1, EthTmout, "EthTmout", "Ethernetタイムアウト", 0)

            WriteLine(1, PLCdv1(0), "PLCdv1(0)", "PLC CPUデバイス割付1", 0)
            WriteLine(1, PLCdv1(1), "PLCdv1(1)", "PLC CPUデバイス割付1", 0)
            WriteLine(1, PLCdv2(0), "PLCdv2(0)", "PLC CPUデバイス割付2", 0)
            WriteLine(1, PLCdv2(1), "PLCdv2(1)", "PLC CPUデバイス割付2", 0)
            WriteLine(1, PLCdv3(0), "PLCdv3(0)", "PLC CPUデバイス割付3", 0)
            WriteLine(1, PLCdv3(1), "PLCdv3(1)", "PLC CPUデバイス割付3", 0)
            WriteLine(1, PLCdv4(0), "PLCdv4(0)", "PLC CPUデバイス割付4", 0)
            WriteLine(1, PLCdv4(1), "PLCdv4(1)", "PLC CPUデバイス割付4", 0)
            WriteLine(1, PLCdv5(0), "PLCdv5(0)", "PLC CPUデバイス割付5", 0)
            WriteLine(1, PLCdv5(1), "PLCdv5(1)", "PLC CPUデバイス割付5", 0)
            WriteLine(1, PLCdv6(0), "PLCdv6(0)", "PLC CPUデバイス割付6", 0)
            WriteLine(1, PLCdv6(1), "PLCdv6(1)", "PLC CPUデバイス割付6", 0)
            WriteLine(1, PLCCOmArFl, "PLCCOmArFl", "PLCコマンド領域 0：未使用,1:使用", 0)

            WriteLine(1, EthIPadd(0), "EthIPadd(0)", "Ethernet多重ユニットIPアドレス", 0)
            WriteLine(1, EthIPadd(1), "EthIPadd(1)", "Ethernet多重ユニットIPアドレス", 0)
            WriteLine(1, EthSbNtMsk(0), "EthSbNtMsk(0)", "Ethernet サブネットマスク", 0)
            WriteLine(1, EthSbNtMsk(1), "EthSbNtMsk(1)", "Ethernet サブネットマスク", 0)
            WriteLine(1, EthIPport, "EthIPport", "Ethernet多重ユニットポート番号", 0)
            WriteLine(1, EthIPaddPLC(0), "EthIPaddPLC(0)", "Ethernet PLC IPアドレス", 0)
            WriteLine(1, EthIPaddPLC(1), "EthIPaddPLC(1)", "Ethernet PLC IPアドレス", 0)
            WriteLine(1, EthIPportPLC, "EthIPportPLC", "Ethernet PLC ポート番号", 0)
            WriteLine(1, RetryNMBCo, "RetryNMBCo", "Ethernet通信リトライ回数", 0)
            WriteLine(1, NodeNMB, "NodeNMB", "自機ノード,相手ノード", 0)
            WriteLine(1, TolRes(1), "TolRes(1)", "多重運転方法", 0)
            ' This line is only reached when every write succeeded; execution then falls through
            ' into savecate to close the file.
            SavePref = fln


savecate:
            FileClose(1)
        Else
            AlphErr.Label1.Text = "指定ファイルがありません"
            AlphErr.ShowDialog()
        End If

    End Function

	'
	'**************************
	' パラメエータファイルLOAD
    '**************************
	Public Function LoadPref(ByRef fln As String) As String
		
		' These slots receive the discarded label, description and index fields. ioo(3) also
		' catches the unused SlbATCVr value.
		Dim ioo(3) As Object
        Dim sioo As String
		Dim XX As Short
		
		
		sioo = ""
		' PosX and PosY default to 1000, so they keep that value if the file is missing or the
		' read fails before their records.
		PosX = 1000
		PosY = 1000
		
        ' An error mid-read jumps to the close without setting the result, and globals already
        ' read keep their new values, leaving a partial load.
        On Error GoTo loadcate
		
		If Dir(fln) <> "" And fln <> "" Then
            FileOpen(1, fln, OpenMode.Input)
            ' In the header, the timestamp is discarded, the FileText text goes to sioo as the
            ' return value, and the title goes to ioo(1) for the check below.
            Input(1, ioo(0))
            Input(1, sioo)
            Input(1, ioo(1))
			
			' The title must start with "M_" or "To". Otherwise a message is shown and the file is
			' closed with an empty result.
			If Mid(ioo(1), 1, 2) <> "M_" Then
				If Mid(ioo(1), 1, 2) <> "To" Then
					LoadPref = ""
                    MsgBox("指定ファイルは異なる型式用で読めません" & vbCrLf & "M-ENIF用ファイルを指定してください", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
					GoTo loadcate
				End If
			End If
			
            Input(1, PosX)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PosY)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            ' The COM port record is read into XX and discarded, so loading settings never changes
            ' ComPortNum; that value comes from LoadCom. XX is reused afterwards as the loop
            ' counter.
            Input(1, XX)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, TolmodVr)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EndADDVr)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, ToltypeVr)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, ioo(3))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            ' This overrides whatever the file held in the SlbATCVr slot, which was read into
            ' ioo(3) above.
            SlbATCVr = 0 '0202-atc
            For XX = 0 To 127
                Input(1, SlbStDtVr(XX))
                Input(1, ioo(0))
                Input(1, ioo(1))
                Input(1, ioo(2))
            Next XX
            Input(1, LineEstVr)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))

            For XX = 0 To 255
                Input(1, ToLnDmAr(XX, 0))
                Input(1, ioo(0))
                Input(1, ioo(1))
                Input(1, ioo(2))
                Input(1, ToLnDmAr(XX, 1))
                Input(1, ioo(0))
                Input(1, ioo(1))
                Input(1, ioo(2))
            Next XX

            Input(1, EthProtSel)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EthTxItv)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EthTmout)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv1(0))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv1(1))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv2(0))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv2(1))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv3(0))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv3(1))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv4(0))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv4(1))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv5(0))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv5(1))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv6(0))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCdv6(1))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, PLCCOmArFl)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EthIPadd(0))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EthIPadd(1))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EthSbNtMsk(0))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EthSbNtMsk(1))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EthIPport)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EthIPaddPLC(0))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EthIPaddPLC(1))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, EthIPportPLC)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, RetryNMBCo)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, NodeNMB)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            Input(1, TolRes(1))
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))
            ' '0607-b v2.3  追加
            ' 7-0 / 15-8 / 23-16 / 31-24 を byte0/1/2/3 に変換
            '
            IpAddSbAr(0) = EthIPadd(0) And &HFF
            ' Each address word holds two bytes, low byte first. Integer division by 256 shifts
            ' the high byte down, for example &H1234 gives &H34 for byte 0 and &H12 for byte 1.
            ' The high word fills bytes 2 and 3 the same way.
            IpAddSbAr(1) = (EthIPadd(0) \ 256) And &HFF
            IpAddSbAr(2) = EthIPadd(1) And &HFF
            IpAddSbAr(3) = (EthIPadd(1) \ 256) And &HFF
            SbNtMskSbAr(0) = EthSbNtMsk(0) And &HFF
            SbNtMskSbAr(1) = (EthSbNtMsk(0) \ 256) And &HFF
            SbNtMskSbAr(2) = EthSbNtMsk(1) And &HFF
            SbNtMskSbAr(3) = (EthSbNtMsk(1) \ 256) And &HFF
            '
            IpAddSbArPLC(0) = EthIPaddPLC(0) And &HFF
            IpAddSbArPLC(1) = (EthIPaddPLC(0) \ 256) And &HFF
            IpAddSbArPLC(2) = EthIPaddPLC(1) And &HFF
            IpAddSbArPLC(3) = (EthIPaddPLC(1) \ 256) And &HFF

            ' The return value is the FileText text saved in the header, which lets the caller
            ' restore it.
            LoadPref = sioo
		Else
			LoadPref = ""
			AlphErr.Label1.Text = "指定ファイルがありません"
			AlphErr.ShowDialog()
		End If
loadcate: 
		
		' Every path reaches this close, whether after success, a title mismatch, an error jump,
		' or a missing file.
		FileClose(1)
		
	End Function

    Public Sub SaveCom(ByRef fln As String)

        ' GetAttr runs before the error handler is set, so the file must already exist or the
        ' error goes to the caller.
        If GetAttr(fln) And FileAttribute.ReadOnly Then
            MsgBox("COMINI.csv ファイルが読取専用となっていて、設定を書込めません" & vbCrLf & "読取専用を解除して下さい", MsgBoxStyle.OkOnly, "TOLINE Ethernet")
            Exit Sub
        End If

        ' A write error jumps to comsave, where the file is closed.
        On Error GoTo comsave

        FileOpen(1, fln, OpenMode.Output)
        ' The header uses the same three-field layout as SavePref, so LoadCom reads it with the
        ' same three reads.
        WriteLine(1, Year(Now) & " " & Month(Now) & "." & DateAndTime.Day(Now) & "." & Hour(Now) & "." & Minute(Now), frmMon.FileText.Text, "TOLINE Ethernetサポートツール USB com ファイル保存")
        WriteLine(1, ComPortNum, "ComPortNum", "サポートツール通信COMポートNo.", 0)

comsave:
        FileClose(1)

    End Sub

    Public Function LoadCom(ByRef fln As String) As String

        Dim ioo(2) As Object
        Dim sioo As String


        sioo = ""

        ' An error mid-read jumps to the close without assigning the result.
        On Error GoTo LoadCom
        ' Unlike LoadPref, there is no separate check for an empty name and no title check on the
        ' header.
        If Dir(fln) <> "" Then
            FileOpen(1, fln, OpenMode.Input)
            Input(1, ioo(0))
            Input(1, sioo)
            Input(1, ioo(1))
            ' The port value is followed by its label, description and index, which are discarded.
            Input(1, ComPortNum)
            Input(1, ioo(0))
            Input(1, ioo(1))
            Input(1, ioo(2))

            LoadCom = sioo
        Else
            LoadCom = ""
            AlphErr.Label1.Text = "指定ファイルがありません"
            AlphErr.ShowDialog()
        End If
LoadCom:

        FileClose(1)

    End Function

End Module
