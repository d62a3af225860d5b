' Holds the program's shared state and drives its startup and its monitor display. That state
' covers settings values, 256-entry receive and transmit buffers, per-station words, display mode
' flags and offline-mode flags. Main allows only one process, resets the state, passes two file
' paths to LoadPref and LoadCom, shows the monitor and splash forms, then loops on DoEvents and
' DoCom until GoodbyKiss or GoodbyKick is set, and ends through EndApp. The display routines read
' SlbStDtVr, SlbStatus, ToLDtRxBf, ToLLtRxBf, ToLDtTxBf and ToLnDFlg and paint frmMon. ToLnDspTp
' picks which data set is shown, and ToLnDSPno picks the page of 32 channels. OflStart and OflStop
' switch OflMode and rearrange the forms, and showLEDdata redraws the result.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility

Module mdlMain
	
	'バージョン表記  → 2台目同時に
    Public Const BuildInfo As String = "Build 2021/04/02"
	
	'-------------------------------------------
	'宣言
	
	Public Declare Function SendMessage Lib "user32"  Alias "SendMessageA"(ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer) As Integer
	
	''' <summary>
	''' Declared with Integer window handles; a nonzero bRepaint asks the window to repaint after it
	''' moves.
	''' </summary>
	Public Declare Function MoveWindow Lib "user32"  Alias "MoveWindow"(ByVal hwnd As Integer, ByVal X As Integer, ByVal Y As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal bRepaint As Integer) As Integer
	
	'OSVERSIONINFO
	'CSD バージョン文字列のビルド
	Private Structure OSVERSIONINFOEX
		''' <summary>
		''' GetVersionEx requires this field to hold the structure's byte size before the call, or
		''' the call fails.
		''' </summary>
		Dim dwOSVersionInfoSize As Integer
		Dim dwMajorVersion As Integer
		Dim dwMinorVersion As Integer
		Dim dwBuildNumber As Integer
		Dim dwPlatformId As Integer
		''' <summary>
		''' A fixed block of 128 characters is marshalled inline, so the structure has a fixed size.
		''' </summary>
		<VBFixedString(128), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValArray, SizeConst:=128)> Dim szCSDVersion() As Char
	End Structure
	
	'API関数の宣言
	Private Declare Function GetVersionEx Lib "kernel32"  Alias "GetVersionExA"(ByRef lpVersionInformation As OSVERSIONINFOEX) As Integer
	
	''' <summary>
	''' This is the window message number &amp;H154, passed as wMsg to SendMessage.
	''' </summary>
	Public Const CB_GETITEMHEIGHT As Integer = 340
	
	'//ファイル名 定数
	Public Const PrefFile As String = "\TOLMSINI.csv"
	''' <summary>
	''' Both file names start with a backslash because Main appends them straight to
	''' My.Application.Info.DirectoryPath, which has no trailing separator.
	''' </summary>
	Public Const ComFile As String = "\COMINI.csv"
	''' <summary>
	''' Channels per display page: the 32 rows of frmMon, page numbering (ToLnDSPno * 32) and the
	''' 16-word ToLnDFlg array all follow from this value.
	''' </summary>
	Public Const MaxKoNum As Short = 32 '//最大子数
	
	''' <summary>
	''' Highest station-word index, so SlbStatus and SlbStDtVr hold 128 words and ToLnDmAr has 256
	''' rows (SLBCHMAX * 2 + 1 = 255).
	''' </summary>
	Public Const SLBCHMAX As Short = 127  '//取得局数（多重Dat設定数）
	Public Const IPADDMAX As Short = 255
	Public Const TXINTVMAX As Integer = 60000
	''' <summary>
	''' With the scaling in ToLPalDSP, this maximum and TMOUTMAXOM both display as 10 (40 × 0.25 and
	''' 1000 × 0.01).
	''' </summary>
	Public Const TMOUTMAX As Short = 40
	Public Const TMOUTMAXOM As Short = 1000
	''' <summary>
	''' With the same scaling, the minima display as 0.25 (1 × 0.25) and 0.1 (10 × 0.01).
	''' </summary>
	Public Const TMOUTMIN As Short = 1
	Public Const TMOUTMINOM As Short = 10
	''' <summary>
	''' Port numbers range from 1024 to 65535.
	''' </summary>
	Public Const IPPORTNOMAX As Integer = 65535
	Public Const IPPORTNOMIN As Short = 1024
	
	'ビット表示色
	Private Const TOLINE_DATA_BIT_COLOR As Integer = &H800000
	''' <summary>
	''' These are OLE colors in BGR order for FromOle, so &amp;H800000 has only the blue part set
	''' and &amp;H80 only the red part.
	''' </summary>
	Private Const TOLINE_LATCH_BIT_COLOR As Integer = 0
	Private Const SLAVE_STATUS_BIT_COLOR As Integer = &HC000
	Private Const MONITORING_CONDITION_BIT_COLOR As Integer = &H80
	
	'グローバル変数とポーリング変数関連
	'多重メイン関連
	Public TolType As Short
    ''' <summary>
    ''' Main sets this to 100 at startup.
    ''' </summary>
    Public TolSoftVer As Short
    Public TolTpSUB As Short


    Public Reserv0_2 As Short
	''' <summary>
	''' UnitSTdsp decodes bits &amp;H1, &amp;H2, &amp;H4, &amp;H10 and &amp;H20 of this word; it
	''' shows no text for the other bits.
	''' </summary>
	Public UnitStatus As Short
	
	Public TolAbnrmNow As Integer
	Public ContREG As Integer
	Public TolRatDtClCh As Integer
	Public ToLnDFlCrNo As Integer
	Public AnsREG As Integer
	
	''' <summary>
	''' Element 1 picks the drive-mode caption in ToLPalDSP (0 gives the first caption), and Main
	''' zeroes elements 2 and 3.
	''' </summary>
	Public TolRes(3) As Integer
	
	'-------------------------------------------
	'PLC関連
	Public TolmodVr As Short
	''' <summary>
	''' Shown as the group ID label by both ToLPalDSP and IoLEDbitDSP.
	''' </summary>
	Public EndADDVr As Short
	Public ToltypeVr As Short
	Public SlbATCVr As Short
	Public LineEstVr As Integer
	Public TolAligDM As Integer
	''' <summary>
	''' 0 selects the first protocol caption and the 0.25 timeout scale; any other value selects the
	''' other caption and the 0.01 scale.
	''' </summary>
	Public EthProtSel As Short
	Public EthTxItv As Integer
	Public EthTmout As Short
	Public RetryNMBCo As Short
	Public PLCCOmArFl As Short
	Public PLCdv1(1) As Integer
	Public PLCdv2(1) As Integer
	Public PLCdv3(1) As Integer
	Public PLCdv4(1) As Integer
	Public PLCdv5(1) As Integer
	Public PLCdv6(1) As Integer
	''' <summary>
	''' Two Integers per address; ToLPalDSP displays the four-octet IpAddSbAr form instead.
	''' </summary>
	Public EthIPadd(1) As Integer
	Public EthSbNtMsk(1) As Integer
	Public EthIPport As Integer
	Public EthIPaddPLC(1) As Integer
	Public EthIPportPLC As Integer
	Public NodeNMB As Integer
	Public IpAddSbAr(3) As Integer
	Public SbNtMskSbAr(3) As Integer
	Public IpAddSbArPLC(3) As Integer
	
	'-------------------------------------------
	'設定関連変数
	Public UaTXbuf As String  '//半二重 多重との２側面あり
	Public UaRXbuf As String
	Public UaPRTmd As Short  '//0;未使用
	
	'-------------------------------------------
	'新しい通信関連変数
    Public UaTXAddDtcTB As Object
	
	''' <summary>
	''' Seven-slot request queue filled by OFLUaTX; 0 marks an empty slot, and Main seeds slot 0
	''' with 16.
	''' </summary>
	Public UaTXrq(6) As Short
	Public TolUatxRQ As Short  '//0;なし -;待ち時間 +;要求 　　//
	Public TolUaRXTmO As Short  '//
	Public TolUaRXTmCo As Short  '// 9/18
	Public TolUaRXErFl As Short  '// 9/18
	Public UaTRXFlg As Short
	
	Public UaTRXtrm As Short
	
	Public UARTtest As Short  '//test
	
	'-------------------------------------------
	'異常履歴、現在異常関連
	Public TolAbnrmHis(4) As Integer  '//これのビットの立ち上がり時間と立下り時間の配列は TolAbnrmHisDsF
	''' <summary>
	''' Main zeroes this at startup.
	''' </summary>
	Public TolAbnrmDsF As Integer
	
	Public TolAbnrmHisDsF(4) As Integer  '//
	
	Public TolAbnrmDspFl As Short
	
	'-------------------------------------------
	'モニタ関連
	Public ToLnDSPmode As Short  '//
	''' <summary>
	''' Current page: channel i on screen is number ToLnDSPno * 32 + i, and its station word is
	''' SlbStDtVr(i \ 2 + ToLnDSPno * 16).
	''' </summary>
	Public ToLnDSPno As Short
	''' <summary>
	''' Display mode read by IoLEDbitDSP: 0 transmit data, 1 latched receive data, 2 bytes from
	''' SlbStatus, 3 words from ToLnDFlg. SlbColor and OflStart also test it.
	''' </summary>
	Public ToLnDspTp As Short  '//
	''' <summary>
	''' Requested mode; showLEDdata copies it into ToLnDspTp just before redrawing.
	''' </summary>
	Public ToLnDspSb As Short
	''' <summary>
	''' When 1, ToLPalDSP recolors the file-write button and matches the cancel button's visibility
	''' to it.
	''' </summary>
	Public ToLnPalChgFl As Short
	
	'TCtrlShare1の受信処理
    Public ToLDtRxBf(255) As Integer
    ''' <summary>
    ''' Latched receive words per channel, drawn in mode 1 and indexed the same way as ToLDtRxBf.
    ''' </summary>
    Public ToLLtRxBf(255) As Integer
    ''' <summary>
    ''' Transmit words per channel; modes 0 and 1 merge their nibbles with the receive words for
    ''' station types 4 and 5.
    ''' </summary>
    Public ToLDtTxBf(255) As Integer
    ''' <summary>
    ''' Mode 2 shows one byte of these words per channel: the low byte for even channels, the high
    ''' byte for odd ones.
    ''' </summary>
    Public SlbStatus(SLBCHMAX) As Integer
	
	'-------------------------------------------
	'UARTからのdatCOとmain使用 //これはそのまま
	Public PrDtCo As Short  '//
	
	''' <summary>
	''' 16 words (MaxKoNum \ 2 - 1 = 15); in mode 3 each word fills one row of 16 LEDs.
	''' </summary>
	Public ToLnDFlg(MaxKoNum \ 2 - 1) As Integer
	
	''' <summary>
	''' 256 rows of two columns; PrDtCoCHK clears rows whose column 0 is below &amp;H100 and counts
	''' the rest into PrDtCo.
	''' </summary>
	Public ToLnDmAr(SLBCHMAX * 2 + 1, 1) As Integer  '//HLハイワード、ローワード？
	
	'-------------------------------------------
	'多重コマンド受信バッファ
	
	Public ALM As Short
	
	'-------------------------------------------
	'Status変更のバッファ
	Public SbTolmodVr As Short
	
	'-------------------------------------------
	'ComのDa,Dl,No設定17.1 製作No.17

    Public OfltimRQ As Short


    Public SlbChDt As Short
	
	''' <summary>
	''' Main zeroes this at startup.
	''' </summary>
	Public SlbATCmod As Short
	
	'イレギュラーな状況をしらべる
    Public SlbStDtVr(SLBCHMAX) As Integer

    ''' <summary>
    ''' Main zeroes this at startup.
    ''' </summary>
    Public TolComCfl As Short
	
	'-------------------------------------------
	'OS-Version.
	Public OSVer As String
	
	Public Gentrm As Short
	
	'-------------------------------------------
	'MsgBox Dialog  //7/24
	Public DlgPtext As String
	
	'-------------------------------------------
	'オフライン処理
	Public OflMode As Short
	''' <summary>
	''' The drawing branches of IoLEDbitDSP run when OflMode is 0 or this flag is 0.
	''' </summary>
	Public OFLdsPNchg As Short
	Public OFLWordDchg As Short
	Public OFLscrVlth As Short
	Public OFLscrVlrs As Short
	''' <summary>
	''' LgtoHEX sets this to 1 while it writes the text boxes and back to 0 after, so handlers can
	''' tell its own writes from user edits.
	''' </summary>
	Public OFLWdsVlrs As Short
	
	Public SEQslFLG As Short
	''' <summary>
	''' Main's message loop ends as soon as this or GoodbyKick is True.
	''' </summary>
	Public GoodbyKiss As Boolean
	Public GoodbyKick As Boolean
	
	Public PosX As Short
	Public PosY As Short
	Public ComPortNum As Short
	Public RcvStep As Short
	''' <summary>
	''' Main sets this False after both files have loaded.
	''' </summary>
	Public InitializedFLG As Boolean
	
	
	''' <summary>
	''' Formats the running OS version as "major.minor"; e.g. Major 10 and Minor 0 give "10.0".
	''' </summary>
	Private Sub OSVersion()  '//OS情報取得
		
		Dim OSInfo As System.Version
		
		OSInfo = System.Environment.OSVersion.Version
		
		OSVer = CStr(OSInfo.Major) & "." & CStr(OSInfo.Minor)
		
	End Sub
	
	
	''' <summary>
	''' Fills all 128 SlbStDtVr words by cycling through the first 11 table entries: ii runs 0 to
	''' 127 while i wraps back to 0 on reaching 11. So SlbStDtVr(11) gets entry 0 and SlbStDtVr(127)
	''' gets entry 6 (127 = 11 × 11 + 6), and entry 11 of the table is not read.
	''' </summary>
	Private Sub TESTdataset()  '//test
		
		'test
		Dim dtArry(11) As Integer
		Dim i As Integer
		Dim ii As Integer
		
		dtArry(0) = &H100
		dtArry(1) = &H8141
		dtArry(2) = &H2C1
		dtArry(3) = &H403
		dtArry(4) = &H8444
		dtArry(5) = &HC4
		dtArry(6) = &H4101
		dtArry(7) = &HC181
		dtArry(8) = &H302
		dtArry(9) = &H4404
		dtArry(10) = &HC484
		
		i = 0
		ii = 0
		Do 
			SlbStDtVr(ii) = dtArry(i)
			i = i + 1
			If i >= 11 Then
				i = 0
			End If
			ii = ii + 1
		Loop Until ii > 127
		
	End Sub
	
    ''' <summary>
    ''' Startup order matters: state is reset and the files are loaded before any form is shown.
    ''' PrDtCoCHK and ComConn run before the loop, so the loop starts on prepared data.
    ''' </summary>
    Public Sub Main()
		
		' Another process with the same name ends this one at once.
		If PrevInstance() = True Then
			End
		End If
		
		ToLnPalChgFl = 0
		ToLnDSPno = 0
            '（０～１５）
            TolAbnrmDsF = 0
		
		'//
		TolAbnrmNow = 0  '//異常時レジスタ番号有：１無し：０
		TolAbnrmDspFl = 0
		
		ComPortNum = 1
		
		'-------------------------------------------
		'変数初期化
		UaTRXFlg = 0
		OfltimRQ = 0
		SlbATCmod = 0
		TolmodVr = 0
		
		'-------------------------------------------
		'
		OSVersion()
		
		'select after MsgBox
		OFLdsPNchg = 0
		
		'
		OFLWordDchg = 0
		
		OFLWdsVlrs = 0
		OFLscrVlrs = 0
		
		TolComCfl = 0
		
		' The receive-timeout timer ticks every 1000 ms.
		frmMon.tmrRcvTimeout.Interval = 1000
		frmMon.tmrRedrawMon.Enabled = True
		
		'
		TolRes(2) = 0
		TolRes(3) = 0
		TolAligDM = 0
		
		SEQslFLG = 0
		
		' Qualified through the root namespace; TolType 1 and TolTpSUB 0 are the defaults before
		' the files load.
		ELTELIX.mdlMain.TolType = 1
		ELTELIX.mdlMain.TolTpSUB = 0
		
		'//UATXAdd DtcNo配列デフォルト初期化変数  // 9/15
		UaTXAddDtcTB = New Object() {"", "03A000850001", "042501000002", "052501050002", "062A001A0003", "000400920000", "009601000000", "019601000000", "029600010000", "000400010000", "000600100000", "001600800000", "000000000000", "000000000000", "000000000000", "029C01000C", "00000004F1", "00040092FC", "00960100FD", "01960100FE", "0296000604", "03A000850E", "04250100F9", "05250105FF", "062A001A18"}
		
		'-------------------------------------------
		'ファイル読込み
		
		LoadPref(My.Application.Info.DirectoryPath & PrefFile)
		
		' LoadCom runs after LoadPref, so anything it sets overrides values the preference file
		' shares with it.
		LoadCom(My.Application.Info.DirectoryPath & ComFile)
		
		' Cleared only after both loads.
		InitializedFLG = False
		
		'//12/18
		frmMon.Show()
		
        ' Interval 5000 ms; the timer starts only after the splash is shown.
        frmSplash.Timer1.Interval = 5000
        frmSplash.Show()
        frmSplash.Timer1.Enabled = True
		
		UaPRTmd = 0
		' 16 goes first in the queue; the zeros behind it mark the free slots that OFLUaTX fills.
		UaTXrq(0) = 16
		UaTXrq(1) = 0
		UaTXrq(2) = 0
		UaTXrq(3) = 0
		UaTXrq(4) = 0
		UaTXrq(5) = 0
		UaTXrq(6) = 0
		
		TolSoftVer = 100
		
		'OFLMODE
		OflMode = 0
		
		TolUaRXTmCo = 0
		TolUaRXErFl = 0
		
		'//  4/12'グローバルでやる下処理が必要//
		frmMon.Label_BlindPortUnder.BackColor = System.Drawing.Color.FromArgb(192, 192, 192)
		' Both blind labels start light gray (RGB 192,192,192); IoLEDbitDSP and TolfrmDSP show or
		' hide them by mode.
		frmMon.Label_BlindSlaveSetting.BackColor = System.Drawing.Color.FromArgb(192, 192, 192)
		
		'//影響帯域にビット１が発生するための追加文章  5/12
        frmMon.MonSlbErLbl.Text = frmMon.MonSlbErLbl.Text & vbCrLf & "ビット1：受信フラグエラー" & vbCrLf
		
		'//パスの設定 4/23
		frmMon.FileText.Text = My.Application.Info.DirectoryPath & PrefFile
		
		' Runs after the loads, so it counts whatever rows they left in ToLnDmAr.
		PrDtCoCHK()
		
		frmMon.ComConn()
		
		Dim GdBBCHCK As Boolean
		
		GdBBCHCK = True
		
		' Busy loop: DoEvents lets the forms and timers run, and DoCom runs once per pass. The
		' loop ends only when an event handler sets GoodbyKiss or GoodbyKick.
		While GdBBCHCK = True
			System.Windows.Forms.Application.DoEvents()
			DoCom()
			If GoodbyKiss = True Or GoodbyKick = True Then
				GdBBCHCK = False
			End If
		End While
		
		' EndApp ends the process, so Main never returns normally.
		EndApp()
		
	End Sub
	
    ''' <summary>
    ''' Closes the port before the form so the port is released, then End ends the process; nothing
    ''' after a call to this runs.
    ''' </summary>
    Public Sub EndApp()

        frmMon.CloseComPort()
        frmMon.Close()
        End
    End Sub
	
	''' <summary>
	''' GetProcessesByName includes the current process, so a count above 1 means another process
	''' has the same name.
	''' </summary>
	Public Function PrevInstance() As Boolean
		If System.Diagnostics.Process.GetProcessesByName(System.Diagnostics.Process.GetCurrentProcess.ProcessName).Length > 1 Then
			PrevInstance = True
		Else
			PrevInstance = False
		End If
	End Function
	
	''' <summary>
	''' Rows whose column 0 is below &amp;H100 are zeroed in both columns; the others are counted.
	''' E.g. if only rows 0 and 5 hold &amp;H0100 or more, PrDtCo becomes 2 and every other row
	''' becomes 0,0. The count stays at 256 or below, so it fits a Short.
	''' </summary>
	Public Sub PrDtCoCHK()
		
		Dim i As Short
		Dim CoSum As Short
		
		CoSum = 0
		For i = 0 To SLBCHMAX * 2 + 1
			
			If ToLnDmAr(i, 0) < &H100S Then
				ToLnDmAr(i, 0) = 0
				ToLnDmAr(i, 1) = 0
			Else
				CoSum = CoSum + 1
			End If
			
		Next 
		
		PrDtCo = CoSum
		
	End Sub
	
	'-------------------------------------------
	'Display describe
	'
    Public Sub ToLPalDSP()

        ' Repaints the settings panel: caption labels, a type, color and option text for each of
        ' the 32 channel rows, the network settings, the file-button colors and the mode label.
        ' The tail of the method also adjusts OflMode.
        frmMon.lblGrID.Text = EndADDVr
        If TolRes(1) = 0 Then
            frmMon.TolDrvlbl.Text = "常時運転"
        Else
            frmMon.TolDrvlbl.Text = "ｼｽﾃﾑﾚｼﾞｽﾀで制御"
        End If


        frmMon.lblLineEst.Text = LineEstVr

        Dim MsDpND As Object
        Dim SlbStr As Integer
        Dim ANDAR(7) As Short
        Dim SbSdBITCL As Object
        Dim SbRsBITCL As Object
        Dim Rs4bitNo As Integer
        Dim ii As Short

        ' Two channels share each station word, so row ii reads word Fix((ii + page × 32) / 2);
        ' e.g. page 1, row 5 gives Fix(37 / 2) = 18.
        For ii = 0 To 31
            '2局1ワードまとめ
            MsDpND = Fix((ii + ToLnDSPno * 32) / 2)
            ' Even rows decode bits 0–2 and the low-byte flag bits; odd rows use the same layout
            ' shifted up by 8 bits.
            If (ii And 1) = 0 Then  ':)ﾌﾟﾛﾄｺｰﾙ受信データ判別 
                '//上位
                ANDAR(0) = &H7S
                ANDAR(1) = &H1S  '//モニタ局
                ANDAR(2) = &H2S
                ANDAR(3) = &H3S
                ANDAR(4) = &H4S  '//
                ANDAR(5) = &H5S  '//
                ANDAR(6) = &H6S  '//
                ANDAR(7) = &H7S
                SbSdBITCL = &H80
                SbRsBITCL = &H40
                Rs4bitNo = &H20
            Else
                '下位
                ANDAR(0) = &H700S
                ANDAR(1) = &H100S  '//モニタ局
                ANDAR(2) = &H200S
                ANDAR(3) = &H300S
                ANDAR(4) = &H400S
                ANDAR(5) = &H500S
                ANDAR(6) = &H600S
                ANDAR(7) = &H700S
                SbSdBITCL = &H8000
                SbRsBITCL = &H4000
                Rs4bitNo = &H2000
            End If
            ' The 3-bit type picks the branch: 7 "8R", 6 "8S", 5 "(B)", 4 "(A)", 2 flag output, 1
            ' monitor, and 0 or 3 idle. E.g. word &H0507 makes the even row 8R and the odd row
            ' 4S4R(B).
            SlbStr = SlbStDtVr(MsDpND) And ANDAR(0)
            If SlbStr = ANDAR(7) Then  '//8R
                frmMon.SType(ii).Text = "8R"
                ' md 1 gives the single data clear or hold text; fl4 then comes from the send-side
                ' bit.
                SlbEmRs2(ii, SlbStDtVr(MsDpND) And SbSdBITCL, SlbStDtVr(MsDpND) And SbRsBITCL, 1)

                SlbColor(&HFFC0FF, ii)
            ElseIf SlbStr = ANDAR(6) Then
                frmMon.SType(ii).Text = "8S"
                ' 8S passes the &H20 (or &H2000) bit as the clear/hold flag and md 6, so SlbEmRs2
                ' leaves lblRsg2 alone; the next line blanks it.
                SlbEmRs2(ii, SlbStDtVr(MsDpND) And Rs4bitNo, 0, 6)

                frmMon.lblRsg2(ii).Text = ""

                SlbColor(&HFFFFC0, ii)
            ElseIf SlbStr = ANDAR(5) Then  'B
                frmMon.SType(ii).Text = "4S4R(B)"
                ' md takes the masked &H20/&H2000 bit, so a set bit shows the S side as hold. E.g.
                ' &H80 set and &H20 clear gives "R:保持 / S:クリア".
                SlbEmRs2(ii, SlbStDtVr(MsDpND) And SbSdBITCL, SlbStDtVr(MsDpND) And SbRsBITCL, SlbStDtVr(MsDpND) And Rs4bitNo)

                SlbColor(&H80FF, ii)
            ElseIf SlbStr = ANDAR(4) Then  'A
                frmMon.SType(ii).Text = "4S4R(A)"
                SlbEmRs2(ii, SlbStDtVr(MsDpND) And SbSdBITCL, SlbStDtVr(MsDpND) And SbRsBITCL, SlbStDtVr(MsDpND) And Rs4bitNo)

                SlbColor(&HFFFF00, ii)
            ElseIf SlbStr = ANDAR(2) Then
                frmMon.SType(ii).Text = "ﾌﾗｸﾞ出力局"

                frmMon.EMjSelLb(ii).Text = ""
                frmMon.lblRsg2(ii).Text = ""


                SlbColor(&HA0FFA0, ii)
            ElseIf SlbStr = ANDAR(1) Then
                frmMon.SType(ii).Text = "モニタ局"
                SlbEmRs2(ii, SlbStDtVr(MsDpND) And SbSdBITCL, SlbStDtVr(MsDpND) And SbRsBITCL, 1)
                SlbColor(&HC0FFFF, ii)
            Else
                '
                frmMon.SType(ii).Text = "アイドル局"

                frmMon.EMjSelLb(ii).Text = ""
                frmMon.lblRsg2(ii).Text = ""


                SlbColor(&HE0E0E0, ii)

            End If
        Next

        'LED
        If EthProtSel = 0 Then
            ' EthTmout is shown in quarter units here, e.g. 8 shows as "2".
            frmMon.LabelEthernetProtocol.Text = "三菱ｼｰｹﾝｻ" & vbCrLf & "MCﾌﾟﾛﾄｺﾙ3Eﾌﾚｰﾑ"
            frmMon.LblTMout.Text = CStr(EthTmout * 0.25)
        Else
            frmMon.LabelEthernetProtocol.Text = "ｵﾑﾛﾝPLC" & vbCrLf & "FINS UDP"
            ' Shown in hundredth units, e.g. 100 shows as "1".
            frmMon.LblTMout.Text = CStr(EthTmout * 0.01)
        End If

        frmMon.lblTxINTV.Text = CStr(EthTxItv)
        ' Octets are joined in index order 0 to 3.
        frmMon.LblIPaddTol.Text = CStr(IpAddSbAr(0)) & "." & IpAddSbAr(1) & "." & IpAddSbAr(2) & "." & IpAddSbAr(3)
        frmMon.LblSbNtMsk.Text = CStr(SbNtMskSbAr(0)) & "." & SbNtMskSbAr(1) & "." & SbNtMskSbAr(2) & "." & SbNtMskSbAr(3)
        frmMon.LblIPportTol.Text = CStr(EthIPport)
        frmMon.LblIPaddPLC.Text = CStr(IpAddSbArPLC(0)) & "." & IpAddSbArPLC(1) & "." & IpAddSbArPLC(2) & "." & IpAddSbArPLC(3)
        frmMon.LblIPportPLC.Text = CStr(EthIPportPLC)

        'Btn
        If ToLnPalChgFl = 1 Then
            ' &HFF is pure red in OLE order; the write button turns red only online (OflMode 0)
            ' and when SlbATCVr is not 1, and otherwise goes gray and the cancel button is hidden.
            If OflMode = 0 And Not SlbATCVr = 1 Then
                frmMon.Btn_FileWrite.BackColor = ColorTranslator.FromOle(&HFFS)
                If Not frmMon.Btn_FileWrite.Visible = frmMon.TolFlcansBtn.Visible Then
                    frmMon.TolFlcansBtn.Visible = frmMon.Btn_FileWrite.Visible
                End If
            Else
                '
                frmMon.Btn_FileWrite.BackColor = ColorTranslator.FromOle(&HC0C0C0)
                frmMon.TolFlcansBtn.Visible = False
            End If
        End If


        ' Mode 2 labels the unit offline, moves OflMode from 0 to 1 and returns early, so the step
        ' below that sets 4 is skipped.
        Select Case TolmodVr
            Case 1
                frmMon.lblMode.Text = "マスタ機能 有"

            Case 2

                frmMon.lblMode.Text = "オフライン(模擬動作)"
                If OflMode = 0 Then
                    OflMode = 1
                End If
                Exit Sub
            Case Else
                frmMon.lblMode.Text = "マスタ機能 無"
        End Select

        ' In modes other than 2, any nonzero OflMode becomes 4.
        If Not OflMode = 0 Then
            OflMode = 4
        End If


    End Sub
	
	''' <summary>
	''' Paints row n of the channel grid. In mode 3 the type cell keeps its old color and the other
	''' cells turn gray. lblInPort is indexed n + 1, and the text boxes are left alone while
	''' TolmodVr is 2.
	''' </summary>
	Private Sub SlbColor(ByVal co As Integer, ByVal n As Short)

        If Not ToLnDspTp = 3 Then
            frmMon.SType(n).BackColor = ColorTranslator.FromOle(co)
            frmMon.lblUID(n).BackColor = ColorTranslator.FromOle(co)
            frmMon.lblInPort(n + 1).BackColor = ColorTranslator.FromOle(co)

            If Not TolmodVr = 2 Then
                frmMon.TextBox_HiByteArray(n).BackColor = ColorTranslator.FromOle(co)
                frmMon.TextBox_LoByteArray(n).BackColor = ColorTranslator.FromOle(co)
            End If
        Else
            frmMon.lblUID(n).BackColor = ColorTranslator.FromOle(&HE0E0E0)
            frmMon.lblInPort(n + 1).BackColor = ColorTranslator.FromOle(&HE0E0E0)
            If Not TolmodVr = 2 Then
                frmMon.TextBox_HiByteArray(n).BackColor = ColorTranslator.FromOle(&HE0E0E0)
                frmMon.TextBox_LoByteArray(n).BackColor = ColorTranslator.FromOle(&HE0E0E0)
            End If
        End If


    End Sub

    ''' <summary>
    ''' md 1 or 6 gives one data clear/hold text from fl8. Other md values give an R part from fl8
    ''' and an S part from md being zero or not. fl4 sets the yes/no label unless md is 6.
    ''' </summary>
    Private Sub SlbEmRs2(ByVal nn As Short, ByVal fl8 As Integer, ByVal fl4 As Integer, ByVal md As Integer)
        If md = 1 Or md = 6 Then
            If fl8 = 0 Then
                frmMon.EMjSelLb(nn).Text = "データクリア"
            Else
                frmMon.EMjSelLb(nn).Text = "データ保持"
            End If
        Else
            If fl8 = 0 Then
                frmMon.EMjSelLb(nn).Text = "R:クリア / "
            Else
                frmMon.EMjSelLb(nn).Text = "R:保持 / "
            End If

            If md = 0 Then
                frmMon.EMjSelLb(nn).Text = frmMon.EMjSelLb(nn).Text & "S:クリア"
            Else
                frmMon.EMjSelLb(nn).Text = frmMon.EMjSelLb(nn).Text & "S:保持"
            End If
        End If

        If Not md = 6 Then
            If fl4 = 0 Then
                frmMon.lblRsg2(nn).Text = "無"
            Else
                frmMon.lblRsg2(nn).Text = "有"
            End If
        End If


    End Sub
    ''' <summary>
    ''' Numbers the 32 rows for the current page, e.g. page 2 labels them 64 to 95.
    ''' </summary>
    Public Sub MonLEDchDSP()
        Dim i As Short

        For i = 0 To 31
            frmMon.lblUID(i).Text = CStr(ToLnDSPno * (MaxKoNum) + i)
        Next

    End Sub

    ''' <summary>
    ''' Applies the requested mode before drawing, so a mode chosen elsewhere takes effect on this
    ''' redraw.
    ''' </summary>
    Public Sub showLEDdata()
        ToLnDspTp = ToLnDspSb  '

        IoLEDbitDSP()
    End Sub
    ''' <summary>
    ''' Redraws all 32 channel rows for the mode in ToLnDspTp, switching the form layout between
    ''' port, error and flag views when the mode changes. It then sets text-box editability for
    ''' offline mode 2 and restores the port layout in modes 0 and 1.
    ''' </summary>
    Public Sub IoLEDbitDSP()
        Dim ch As Short
        Dim kk As Short
        Dim jj As Short
        Dim SdRsdt As Integer
        Dim colorBit1 As Integer
        Dim colorBit1bit4Status As Integer
        Dim colorBit1bit7 As Integer

        ' Refreshes the unit status text first so it matches the data drawn below.
        UnitSTdsp() '//活線?

        frmMon.lblGrID.Text = EndADDVr


        ' jj counts channel rows 0 to 31; mode 3 leaves the loop after row 15.
        For jj = 0 To MaxKoNum - 1

            Select Case ToLnDspTp
                Case 0 '//送信待機
                    '送信データ
                    colorBit1 = TOLINE_DATA_BIT_COLOR
                    '7/24
                    SdRsdt = SlbStDtVr(CInt(Fix(jj / 2) + ToLnDSPno * (MaxKoNum \ 2)))
                    ' Same word as ToLPalDSP reads: Fix(jj / 2) + page × 16. Masking to 16 bits
                    ' and taking the low or high byte by row parity gives the 3-bit station type.
                    SdRsdt = SdRsdt And &HFFFF
                    If (jj And 1) = 0 Then
                        SdRsdt = SdRsdt And &H7S  '//'83BB
                    Else
                        SdRsdt = CInt(Fix(SdRsdt / 256))
                        SdRsdt = SdRsdt And &H7S  '//
                    End If
                    ' Type 4 shows received high nibble with transmitted low nibble and type 5 the
                    ' reverse; And binds tighter than Or. E.g. Rx &HAB, Tx &HCD: type 4 shows &HAD
                    ' and type 5 shows &HCB. Type 6 shows transmit data and other types show
                    ' receive data.
                    Select Case SdRsdt
                        Case &H4S  'B  //Rs1y'TH&H4501 /2
                            ' Drawing runs online, or offline while OFLdsPNchg is 0; otherwise the
                            ' boxes keep what the user typed.
                            If OflMode = 0 Or OFLdsPNchg = 0 Then
                                OFLWordDchg = 0
                                Call LgtoHEX(jj, ToLDtRxBf(jj + ToLnDSPno * MaxKoNum) And &HF0S Or ToLDtTxBf(jj + ToLnDSPno * MaxKoNum) And &HFS, colorBit1)
                            End If

                        Case &H5S  'A //Rs3y
                            If OflMode = 0 Or OFLdsPNchg = 0 Then
                                OFLWordDchg = 0
                                Call LgtoHEX(jj, ToLDtRxBf(jj + ToLnDSPno * MaxKoNum) And &HFS Or ToLDtTxBf(jj + ToLnDSPno * MaxKoNum) And &HF0S, colorBit1)
                            End If
                        Case &H6S  '8s
                            If OflMode = 0 Or OFLdsPNchg = 0 Then
                                OFLWordDchg = 0
                                Call LgtoHEX(jj, ToLDtTxBf(jj + ToLnDSPno * MaxKoNum), colorBit1)
                            End If
                        Case Else
                            If OflMode = 0 Or OFLdsPNchg = 0 Then
                                OFLWordDchg = 0
                                Call LgtoHEX(jj, ToLDtRxBf(jj + ToLnDSPno * MaxKoNum), colorBit1)
                            End If
                    End Select

                    'visible
                    frmMon.Label24(1).Visible = False
                    frmMon.Label24(0).Visible = True
                ' Latched mode reads ToLLtRxBf with TOLINE_LATCH_BIT_COLOR, which is 0 in OLE
                ' order.
                Case 1 '//受信待機
                    colorBit1 = TOLINE_LATCH_BIT_COLOR

                    ' Station type decoded as in mode 0.
                    SdRsdt = SlbStDtVr(CInt(Fix(jj / 2) + ToLnDSPno * (MaxKoNum \ 2)))
                    SdRsdt = SdRsdt And &HFFFF  '83BB
                    If (jj And 1) = 0 Then
                        SdRsdt = SdRsdt And &H7S
                    Else
                        SdRsdt = CInt(Fix(SdRsdt / 256))
                        SdRsdt = SdRsdt And &H7S
                    End If


                    Select Case SdRsdt
                        Case &H4S  'B  //Rs1y'TH&H4501 /2
                            If OflMode = 0 Or OFLdsPNchg = 0 Then
                                OFLWordDchg = 0
                                ' The second LgtoHEX overwrites the first, so the row ends showing
                                ' the merged nibbles.
                                Call LgtoHEX(jj, ToLLtRxBf(jj + ToLnDSPno * MaxKoNum), colorBit1)  '1st
                                Call LgtoHEX(jj, ToLLtRxBf(jj + ToLnDSPno * MaxKoNum) And &HF0S Or ToLDtTxBf(jj + ToLnDSPno * MaxKoNum) And &HFS, colorBit1)  'B  '2nd
                            End If
                        Case &H5S  'A //Rs3y
                            '1st
                            If OflMode = 0 Or OFLdsPNchg = 0 Then
                                OFLWordDchg = 0
                                Call LgtoHEX(jj, ToLLtRxBf(jj + ToLnDSPno * MaxKoNum), colorBit1)
                                Call LgtoHEX(jj, ToLLtRxBf(jj + ToLnDSPno * MaxKoNum) And &HFS Or ToLDtTxBf(jj + ToLnDSPno * MaxKoNum) And &HF0S, colorBit1)
                            End If

                        ' 8S stations show their transmit word in latched mode too.
                        Case &H6S  '8s
                            If OflMode = 0 Or OFLdsPNchg = 0 Then
                                Call LgtoHEX(jj, ToLDtTxBf(jj + ToLnDSPno * MaxKoNum), colorBit1)
                            End If
                        Case Else

                            If OflMode = 0 Or OFLdsPNchg = 0 Then
                                OFLWordDchg = 0
                                Call LgtoHEX(jj, ToLLtRxBf(jj + ToLnDSPno * MaxKoNum), colorBit1)
                            End If
                    End Select
                    'visible
                    frmMon.Label24(1).Visible = False
                    frmMon.Label24(0).Visible = True

                ' Mode 2 shows a whole status byte in the low box and lights only LEDs 0–7.
                Case 2
                    If OflMode = 0 Or OFLdsPNchg = 0 Then
                        'blue&pink彩色分け

                        SdRsdt = SlbStatus(CInt(Fix(jj / 2) + ToLnDSPno * (MaxKoNum \ 2)))
                        ' The low byte feeds even rows and the high byte odd rows.
                        SdRsdt = SdRsdt And &HFFFF
                        If (jj And 1) = 0 Then
                            SdRsdt = SdRsdt And &HFFS

                        Else
                            SdRsdt = CInt(Fix(SdRsdt / 256))
                            SdRsdt = SdRsdt And &HFFS

                        End If
                        colorBit1bit4Status = SLAVE_STATUS_BIT_COLOR
                        ' ＯＦＬＭＯＤＥ
                        OFLWordDchg = 0

                        Call LgtoHEX(jj, SdRsdt, colorBit1bit4Status)

                        '/頻繁に描画更新がかかる問題の修正
                        If Not frmMon.lblInTitle.Text = "エラー" Then
                            ' TolfrmDSP restores the grid first; the lines below then hide the
                            ' high boxes, bit labels 8–17 and LEDs 4–15. Setting the title makes
                            ' this layout step run once per mode change, not on every redraw.
                            TolfrmDSP()
                            frmMon.lblInTitle.Text = "エラー"


                            frmMon.MonSlbErLbl.Visible = True
                            frmMon.Label12.Text = "バイト"
                            frmMon.Label14(8).Visible = False
                            frmMon.Label14(9).Visible = False
                            frmMon.Label14(10).Visible = False
                            frmMon.Label14(11).Visible = False
                            frmMon.Label14(12).Visible = False
                            frmMon.Label14(13).Visible = False
                            frmMon.Label14(14).Visible = False
                            frmMon.Label14(15).Visible = False
                            frmMon.Label14(16).Visible = False
                            frmMon.Label14(17).Visible = False
                            For ch = 0 To 31
                                frmMon.TextBox_HiByteArray(ch).Visible = False
                                For kk = 4 To 15
                                    frmMon.Label14(kk).Visible = False
                                    frmMon.PictureBox_IOLEDArray(ch * 16 + kk).Visible = False
                                Next
                            Next
                        End If
                        frmMon.Label24(1).Visible = False
                        frmMon.Label24(0).Visible = True

                    End If
                ' Mode 3 shows one ToLnDFlg word per row, so only rows 0 to 15 are drawn.
                Case 3  '//ビット・ビットノータイプ  //基本モニタモードで起動
                    ' Display bits of byte array.
                    If OflMode = 0 Or OFLdsPNchg = 0 Then

                        ' &H80 is dark red in OLE order.
                        colorBit1bit7 = MONITORING_CONDITION_BIT_COLOR
                        Call LgtoHEX(jj, ToLnDFlg(jj), colorBit1bit7)
                        '/頻繁に描画更新がかかる問題の修正

                        If Not frmMon.Label10.Text = "No" Or Not frmMon.lblUID(0).Text = "1～" Then


                            ' Label10 "No" and lblUID(0) "1～" together mark the flag layout, so
                            ' the relabelling below runs only when one of them differs.
                            frmMon.Label10.Text = "No"
                            frmMon.lblInTitle.Text = "監視条件成立フラグ"
                            frmMon.MonSlbErLbl.Visible = False
                            frmMon.Label26.Text = "条件番号"

                            ' Row r covers condition numbers from 16r + 1, e.g. row 15 starts at
                            ' 241.
                            frmMon.lblUID(0).Text = "1～"
                            frmMon.lblUID(1).Text = "17～"
                            frmMon.lblUID(2).Text = "33～"
                            frmMon.lblUID(3).Text = "49～"
                            frmMon.lblUID(4).Text = "65～"
                            frmMon.lblUID(5).Text = "81～"
                            frmMon.lblUID(6).Text = "97～"
                            frmMon.lblUID(7).Text = "113～"
                            frmMon.lblUID(8).Text = "129～"
                            frmMon.lblUID(9).Text = "145～"
                            frmMon.lblUID(10).Text = "161～"
                            frmMon.lblUID(11).Text = "177～"
                            frmMon.lblUID(12).Text = "193～"
                            frmMon.lblUID(13).Text = "209～"
                            frmMon.lblUID(14).Text = "225～"
                            frmMon.lblUID(15).Text = "241～"

                            frmMon.Label14(0).Text = "+0"
                            frmMon.Label14(1).Text = "+1"
                            frmMon.Label14(2).Text = "+2"
                            frmMon.Label14(3).Text = "+3"
                            frmMon.Label14(4).Text = "+4"
                            frmMon.Label14(5).Text = "+5"
                            frmMon.Label14(6).Text = "+6"
                            frmMon.Label14(7).Text = "+7"
                            frmMon.Label14(8).Text = "+8"
                            frmMon.Label14(9).Text = "+9"
                            frmMon.Label14(10).Text = "+10"
                            frmMon.Label14(11).Text = "+11"
                            frmMon.Label14(12).Text = "+12"
                            frmMon.Label14(13).Text = "+13"
                            frmMon.Label14(14).Text = "+14"
                            frmMon.Label14(15).Text = "+15"

                            ' Labels 8–15 move a few pixels from the port-layout positions
                            ' TolfrmDSP uses, because the two-digit "+n" text is wider.
                            frmMon.Label14(8).Left = 285
                            frmMon.Label14(9).Left = 270
                            frmMon.Label14(10).Left = 252
                            frmMon.Label14(11).Left = 235
                            frmMon.Label14(12).Left = 218
                            frmMon.Label14(13).Left = 201
                            frmMon.Label14(14).Left = 184
                            frmMon.Label14(15).Left = 167


                            frmMon.Label23.Visible = False
                            frmMon.Label24(1).Visible = True
                            frmMon.Label24(0).Visible = False

                            frmMon.Label_BlindPortUnder.Visible = True
                            frmMon.Label_BlindSlaveSetting.Visible = True

                            frmMon.PictureBox_IOLEDArray(255).Visible = False


                            frmMon.VScroll1.Visible = False
                            frmMon.Label22.Visible = True
                            ' Only rows 0–15 are visible; in offline mode 2 they are made white
                            ' and editable so flags can be entered.
                            For ch = 0 To 15
                                frmMon.TextBox_HiByteArray(ch).Visible = True
                                If OflMode = 2 Then '// 7/23
                                    frmMon.TextBox_HiByteArray(ch).BackColor = ColorTranslator.FromOle(&HFFFFFF)
                                    frmMon.TextBox_LoByteArray(ch).BackColor = ColorTranslator.FromOle(&HFFFFFF)
                                    frmMon.TextBox_HiByteArray(ch).ReadOnly = False
                                    frmMon.TextBox_LoByteArray(ch).ReadOnly = False
                                    frmMon.TextBox_HiByteArray(ch).Enabled = True
                                    frmMon.TextBox_LoByteArray(ch).Enabled = True
                                End If
                            Next
                            ' Rows 16–31 are hidden because ToLnDFlg has only 16 words.
                            For ch = 16 To 31
                                frmMon.TextBox_HiByteArray(ch).Visible = False
                                frmMon.TextBox_LoByteArray(ch).Visible = False
                            Next

                            '//頻繁に描画更新かかる問題
                            Call DFlgfrmDSP()
                            ' DFlgfrmDSP runs because the title above is not "ポート"; it sets that
                            ' title, so the flag title is put back.
                            frmMon.lblInTitle.Text = "監視条件成立フラグ"

                        End If
                        ' Leaves the method after row 15 (15 is not below 15), so ToLnDFlg is
                        ' never indexed past 15. The offline and layout steps after the loop are
                        ' skipped in mode 3.
                        If Not jj < MaxKoNum \ 2 - 1 Then Exit Sub

                    End If
            End Select


        Next

        '活線データbitめ
        If ToLnDspTp <= 2 And OflMode = 2 Then
            ' In offline mode 2, modes 0 and 1 gray out rows whose type is 6, 0 or 2 and let only
            ' the low box be typed in on other rows. Mode 2 takes the second branch for every row.
            For ch = 0 To 31
                '1st
                SdRsdt = SlbStDtVr(CInt(Fix(ch / 2) + ToLnDSPno * (MaxKoNum \ 2)))
                ' Station type decoded as in the main loop.
                SdRsdt = SdRsdt And &HFFFF  '83BB
                If (ch And 1) = 0 Then
                    SdRsdt = SdRsdt And &H7S
                Else
                    SdRsdt = CInt(Fix(SdRsdt / 256))
                    SdRsdt = SdRsdt And &H7S
                End If

                ' Types 0, 2 and 6 become gray and read-only, but the boxes stay enabled.
                If (SdRsdt = 6 Or SdRsdt = 0 Or SdRsdt = 2) And ToLnDspTp < 2 Then
                    frmMon.TextBox_HiByteArray(ch).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)  '//'ｸﾞﾚ-

                    frmMon.TextBox_LoByteArray(ch).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)

                    frmMon.TextBox_HiByteArray(ch).ReadOnly = True
                    frmMon.TextBox_LoByteArray(ch).ReadOnly = True
                    frmMon.TextBox_HiByteArray(ch).Enabled = True
                    frmMon.TextBox_LoByteArray(ch).Enabled = True
                Else
                    ' The high box stays read-only; only the low byte can be edited.
                    frmMon.TextBox_LoByteArray(ch).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

                    frmMon.TextBox_HiByteArray(ch).ReadOnly = True
                    frmMon.TextBox_LoByteArray(ch).ReadOnly = False
                    frmMon.TextBox_HiByteArray(ch).Enabled = True
                    frmMon.TextBox_LoByteArray(ch).Enabled = True
                End If
            Next
        End If

        ' Modes 0 and 1 put back the port layout and titles that modes 2 or 3 may have changed.
        If ToLnDspTp < 2 Then
            Call TolfrmDSP()
            Call DFlgfrmDSP()
        End If

    End Sub
    ''' <summary>
    ''' Builds one line per set bit, in bit order; e.g. &amp;H13 gives three lines, for bits
    ''' &amp;H1, &amp;H2 and &amp;H10.
    ''' </summary>
    Public Sub UnitSTdsp()

        frmMon.UnitSTTx.Text = ""
        If (UnitStatus And &H1S) <> 0 Then
            frmMon.UnitSTTx.Text = "ボードレディ" & vbCrLf
        End If

        If (UnitStatus And &H2S) <> 0 Then

            frmMon.UnitSTTx.Text = frmMon.UnitSTTx.Text & "イニシャルレディ" & vbCrLf
        End If


        If (UnitStatus And &H4S) <> 0 Then

            frmMon.UnitSTTx.Text = frmMon.UnitSTTx.Text & "マスタ機能ON" & vbCrLf
        End If


        If (UnitStatus And &H10S) <> 0 Then

            frmMon.UnitSTTx.Text = frmMon.UnitSTTx.Text & "多重通信運転" & vbCrLf
        End If

        If (UnitStatus And &H20S) <> 0 Then

            frmMon.UnitSTTx.Text = frmMon.UnitSTTx.Text & "多重通信RUN" & vbCrLf
        End If

    End Sub
    ''' <summary>
    ''' Restores the 16-bit port view. The visibility pass runs unless the error layout is showing
    ''' in mode 2 or 3. The full relabel runs only when Label10 is not yet "Ch", which marks the
    ''' port layout as already applied.
    ''' </summary>
    Public Sub TolfrmDSP()

        Dim i As Short
        If Not frmMon.lblInTitle.Text = "エラー" Or ToLnDspTp < 2 Then
            Dim jj As Short
            For i = 0 To 31
                frmMon.TextBox_HiByteArray(i).Visible = True
                For jj = 4 To 15
                    frmMon.Label14(jj).Visible = True
                    frmMon.PictureBox_IOLEDArray(i * 16 + jj).Visible = True
                Next
            Next
        End If

        If Not frmMon.Label10.Text = "Ch" Then

            frmMon.Label10.Text = "Ch"
            frmMon.lblInTitle.Text = "ポート"
            frmMon.MonSlbErLbl.Visible = False
            frmMon.Label26.Text = "ビット"
            Call MonLEDchDSP() 'Monitor
            frmMon.Label14(0).Text = CStr(0)
            frmMon.Label14(1).Text = CStr(1)
            frmMon.Label14(2).Text = CStr(2)
            frmMon.Label14(3).Text = CStr(3)
            frmMon.Label14(4).Text = CStr(4)
            frmMon.Label14(5).Text = CStr(5)
            frmMon.Label14(6).Text = CStr(6)
            frmMon.Label14(7).Text = CStr(7)
            frmMon.Label14(8).Text = CStr(8)
            frmMon.Label14(9).Text = CStr(9)
            frmMon.Label14(10).Text = CStr(10)
            frmMon.Label14(11).Text = CStr(11)
            frmMon.Label14(12).Text = CStr(12)
            frmMon.Label14(13).Text = CStr(13)
            frmMon.Label14(14).Text = CStr(14)
            frmMon.Label14(15).Text = CStr(15)

            frmMon.Label14(8).Left = 283
            frmMon.Label14(9).Left = 268
            frmMon.Label14(10).Left = 250
            frmMon.Label14(11).Left = 234
            frmMon.Label14(12).Left = 220
            frmMon.Label14(13).Left = 203
            frmMon.Label14(14).Left = 186
            frmMon.Label14(15).Left = 170
            frmMon.Label27.Visible = True
            frmMon.Label23.Visible = True
            frmMon.Label12.Visible = True
            frmMon.Label_BlindPortUnder.Visible = False
            frmMon.Label_BlindSlaveSetting.Visible = False
            frmMon.PictureBox_IOLEDArray(255).Visible = True
            frmMon.VScroll1.Visible = True
            frmMon.Label22.Visible = False
            For i = 0 To 31
                frmMon.TextBox_HiByteArray(i).Visible = True
                frmMon.TextBox_LoByteArray(i).Visible = True
            Next

        End If

    End Sub
    ''' <summary>
    ''' Switches to the word view once, using the "ポート" title as the marker. It shows LEDs 0–254 and
    ''' leaves the text boxes as they are.
    ''' </summary>
    Public Sub DatacheckconditionDisp()

        If Not frmMon.lblInTitle.Text = "ポート" Then
            frmMon.lblInTitle.Text = "ポート"
            frmMon.MonSlbErLbl.Visible = False
            frmMon.Label12.Text = "ワード"
            frmMon.Label14(16).Visible = True
            frmMon.Label14(17).Visible = True
            Dim i As Integer
            For i = 4 To 15
                frmMon.Label14(i).Visible = True
            Next
            Dim j As Integer
            For j = 0 To 254
                frmMon.PictureBox_IOLEDArray(j).Visible = True
            Next
        End If

    End Sub

    ''' <summary>
    ''' Same title guard as DatacheckconditionDisp, but it also shows the high boxes of rows 0–15
    ''' and all 256 LEDs.
    ''' </summary>
    Public Sub DFlgfrmDSP()

        If Not frmMon.lblInTitle.Text = "ポート" Then
            frmMon.lblInTitle.Text = "ポート"
            frmMon.MonSlbErLbl.Visible = False
            frmMon.Label12.Text = "ワード"
            frmMon.Label14(16).Visible = True
            frmMon.Label14(17).Visible = True

            Dim j As Short
            Dim i As Short
            Dim k As Integer
            For j = 0 To 15
                frmMon.TextBox_HiByteArray(j).Visible = True
            Next j
            For i = 4 To 15
                frmMon.Label14(i).Visible = True
            Next
            For k = 0 To 255
                frmMon.PictureBox_IOLEDArray(k).Visible = True
            Next
        End If
    End Sub
    ''' <summary>
    ''' Writes row ch as hex text and lights its 16 LEDs, bit b at index ch × 16 + b. E.g. ch 3 with
    ''' &amp;H0105 colors LEDs 48, 50 and 56 and grays the rest. Mode 2 writes only the low byte,
    ''' unpadded, to the low box.
    ''' </summary>
    Public Sub LgtoHEX(ByVal ch As Short, ByVal data As Integer, ByVal colorcode As Integer)
        OFLWdsVlrs = 1 '//文字列格納中マーク
        If ToLnDspTp = 2 Then  '//Value書き換えopt2
            frmMon.TextBox_LoByteArray(ch).Text = VB6.Format(Hex(data And &HFFS), "0")
        Else
            ' Each half is cut to its last two hex digits and padded by IoBtHex0; e.g. &H1234
            ' gives "12" and "34", and &H0005 gives "00" and "05".
            frmMon.TextBox_HiByteArray(ch).Text = IoBtHex0(Right(Hex(Int(Fix(data / 256))), 2))
            frmMon.TextBox_LoByteArray(ch).Text = IoBtHex0(Right(Hex(data And &HFFS), 2))
        End If

        OFLWdsVlrs = 0 '//文字列格納完了マーク

        Dim BTdt As Integer
        BTdt = &H1S
        Dim BtBloom As Short
        ' BTdt doubles each pass (1, 2, 4 … &H8000) to test each bit in turn.
        For BtBloom = 0 To 15
            If (data And BTdt) <> 0 Then
                frmMon.PictureBox_IOLEDArray(ch * 16 + BtBloom).BackColor = System.Drawing.ColorTranslator.FromOle(colorcode)
            Else
                frmMon.PictureBox_IOLEDArray(ch * 16 + BtBloom).BackColor = System.Drawing.Color.FromArgb(192, 192, 192)
            End If
            BTdt = BTdt * 2
        Next BtBloom

    End Sub
    ''' <summary>
    ''' Pads a single hex digit to two, e.g. "5" becomes "05". Longer strings fail the one-character
    ''' pattern and pass through, as does everything in mode 2.
    ''' </summary>
    Public Function IoBtHex0(ByRef dd As Object) As Object

        If dd Like "[0-F]" And Not ToLnDspTp = 2 Then
            IoBtHex0 = "0" & dd
        Else
            IoBtHex0 = dd
        End If
    End Function
    ''' <summary>
    ''' Accepts only an unbroken run of ASCII digits, e.g. "007". An empty string or any sign, space
    ''' or decimal point shows the modal error dialog and returns False at the first bad character.
    ''' </summary>
    Public Function IsDigit(ByVal Value As String) As Boolean
        '全て「0」から「9」かを調べる
        Dim I As Integer
        If Len(Value) = 0 Then
            AlphErr.Label1.Text = "10進数値を入力して下さい"
            AlphErr.ShowDialog()
            IsDigit = False
            Exit Function
        End If
        For I = 1 To Len(Value)
            If (Not Mid(Value, I, 1) Like "[0-9]") Then
                AlphErr.Label1.Text = "10進数値を入力して下さい"
                AlphErr.ShowDialog()
                IsDigit = False
                Exit Function
            End If
        Next I
        IsDigit = True
    End Function

    ''' <summary>
    ''' Same checks as IsDigit, but upper- and lower-case A–F are also accepted.
    ''' </summary>
    Public Function IsHex(ByVal Value As String) As Boolean
        '１６進数を表す文字列かを調べる
        Dim I As Integer
        If Len(Value) = 0 Then
            AlphErr.Label1.Text = "16進数値を入力して下さい"
            AlphErr.ShowDialog()
            IsHex = False
            Exit Function
        End If
        For I = 1 To Len(Value)
            If (Not Mid(Value, I, 1) Like "[0-9]") And _
                 (Not Mid(Value, I, 1) Like "[A-F]") And _
                 (Not Mid(Value, I, 1) Like "[a-f]") Then
                AlphErr.Label1.Text = "16進数値を入力して下さい"
                AlphErr.ShowDialog()
                IsHex = False
                Exit Function
            End If
        Next I
        IsHex = True
    End Function
    '17 OFL
    'OflMode /0=通常モード 1=OFLモード開始準備中
    '//ButtonアクティブOFF ユニット状態　読み込み停止
    Public Sub OflStart()

        ' Offline mode starts at 2 directly; IoLEDbitDSP and the tail of ToLPalDSP read this
        ' value.
        OflMode = 2
        '
        frmMon.ChangeLabelColor(&HFFFFC0)
        frmMon.EthSecPBtn.Visible = False
        frmMon.SlbPaBtn.Visible = False
        frmMon.Label_SlaveSetting.Visible = True
        '
        frmMon.ToLnDmonPal.Visible = False
        frmMon.cmdToolPref.Visible = False  '//車両保守修正 11/27
        frmMon.Command1.Visible = False
        frmMon.TolFlcansBtn.Visible = False
        frmMon.FileOpnBtn.Visible = False
        frmMon.FileRBtn.Visible = False
        frmMon.Btn_FileWrite.Visible = False
        frmMon.FileText.Visible = False
        frmMon.Label28.Visible = False

        frmMon.Label11.Visible = True
        frmMon.EmDspBtn.Text = "異常発生" & vbCrLf & "設定"
        frmMon.EmDspBtn.Visible = True
        frmMon.EmDspBtn.BackColor = ColorTranslator.FromOle(&HC0C0C0)

        frmMon.UnitSTTx.Text = ""
        frmMon.UnSTOfChk(0).Visible = True
        frmMon.UnSTOfChk(1).Visible = True
        frmMon.UnSTOfChk(7).Visible = True

        '//データステートに応じてテキストボックスの背景色を白にする

        Dim ii As Short
        Dim jj As Integer
        ' Rows are unlocked by station type, which is decoded as in IoLEDbitDSP. Types 0, 2 and 6
        ' stay gray unless the mode is 2 or 3.
        For ii = 0 To 31
            '2局1ワードまとめ
            jj = SlbStDtVr(CInt(Fix(ii / 2) + ToLnDSPno * (MaxKoNum \ 2)))
            ' Even rows use the low byte and odd rows the high byte.
            If (ii And 1) = 0 Then  ':)ﾌﾟﾛﾄｺｰﾙ受信データ判別 　
                jj = jj And 7S
            Else
                jj = CInt(Fix(jj / 256))
                jj = jj And 7S
            End If
            ' Not binds tighter than And, and And tighter than Or. So the row unlocks when the
            ' type is none of 6, 0 or 2, or when the mode is 2 or higher.
            If Not jj = 6 And jj <> 0 And Not jj = 2 Or ToLnDspTp >= 2 Then
                frmMon.TextBox_HiByteArray(ii).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
                frmMon.TextBox_LoByteArray(ii).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)

                frmMon.TextBox_HiByteArray(ii).ReadOnly = False
                frmMon.TextBox_LoByteArray(ii).ReadOnly = False
                frmMon.TextBox_HiByteArray(ii).Enabled = True
                frmMon.TextBox_LoByteArray(ii).Enabled = True

                ' Outside mode 3 the high box is locked again, so only the low byte can be edited.
                If Not ToLnDspTp = 3 Then
                    'データステートに応じてテキストボックスの背景色をグレーにする
                    frmMon.TextBox_HiByteArray(ii).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                    frmMon.TextBox_HiByteArray(ii).ReadOnly = True
                    frmMon.TextBox_HiByteArray(ii).Enabled = False
                End If
            Else
                'データステートに応じてテキストボックスの背景色をグレーにする
                'jj= 8S送信  or  Ch無  or  Flag出力 : データ監視
                frmMon.TextBox_HiByteArray(ii).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
                frmMon.TextBox_LoByteArray(ii).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)

                frmMon.TextBox_HiByteArray(ii).ReadOnly = True
                frmMon.TextBox_LoByteArray(ii).ReadOnly = True
                frmMon.TextBox_HiByteArray(ii).Enabled = True
                frmMon.TextBox_LoByteArray(ii).Enabled = True
            End If

        Next

        ' These two buttons take on offline captions here; OflStop gives them their online
        ' captions back.
        frmMon.TolPalRdBtn.Visible = True

        frmMon.Button_Mon.Visible = True
        frmMon.TolPalRdBtn.Text = "ﾕﾆｯﾄｽﾃｰﾀｽ" & vbCrLf & "設定送信"
        frmMon.Button_Mon.Text = "多重ﾃﾞｰﾀ" & vbCrLf & "更新"
        frmMon.ToLPalBtn.Text = "ｵﾌﾗｲﾝ停止"

        '
        frmAlmDisp.Check1(0).Visible = True
        frmAlmDisp.Check1(1).Visible = True
        frmAlmDisp.Check1(2).Visible = True
        frmAlmDisp.Check1(3).Visible = True
        frmAlmDisp.Check1(4).Visible = True
        frmAlmDisp.Check1(5).Visible = True
        frmAlmDisp.Check1(6).Visible = True
        frmAlmDisp.Check1(7).Visible = True
        frmAlmDisp.Check1(8).Visible = True
        frmAlmDisp.Check1(9).Visible = True
        frmAlmDisp.Check1(10).Visible = True
        frmAlmDisp.Check1(11).Visible = True
        frmAlmDisp.Command1.Text = "現在発生異常" & vbCrLf & "送信"


        '-------------------------------------------
        'モニタ画面を更新する
        '
        frmMon.tmrRedrawMon.Enabled = True

        ' Redraws with the new OflMode so the text boxes match the unlocked rows.
        showLEDdata()

    End Sub
    'OFLモード停止処理
    Public Sub OflStop()

        'OFLMODE
        OflMode = 0

        ' OflMode is cleared first so that the showLEDdata call at the end passes the OflMode = 0
        ' gate and redraws every row.
        frmMon.ChangeLabelColor(&HC0C0C0)
        frmMon.EthSecPBtn.Visible = True
        frmMon.SlbPaBtn.Visible = True
        '
        ''ユニット設定のデータモニタリングのテキストボックスを非表示にする
        frmMon.Label_SlaveSetting.Visible = False
        frmMon.ToLnDmonPal.Visible = True
        frmMon.cmdToolPref.Visible = True
        '//車両保守修正 11/27
        frmMon.Command1.Visible = True
        frmMon.FileOpnBtn.Visible = True
        frmMon.FileRBtn.Visible = True
        frmMon.Btn_FileWrite.Visible = True
        frmMon.FileText.Visible = True
        frmMon.Label28.Visible = True

        frmMon.Label11.Visible = False
        frmMon.EmDspBtn.Text = "異常来歴" & vbCrLf & "表示"
        frmMon.EmDspBtn.BackColor = ColorTranslator.FromOle(&HC0C0C0)

        '
        frmMon.UnitSTTx.Text = ""
        frmMon.UnSTOfChk(0).Visible = False
        frmMon.UnSTOfChk(1).Visible = False
        frmMon.UnSTOfChk(7).Visible = False

        '
        Dim i As Short
        ' All 32 rows go back to gray and read-only, undoing OflStart's unlocking.
        For i = 0 To 31
            frmMon.TextBox_HiByteArray(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            frmMon.TextBox_LoByteArray(i).BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)

            frmMon.TextBox_HiByteArray(i).ReadOnly = True
            frmMon.TextBox_LoByteArray(i).ReadOnly = True
            frmMon.TextBox_HiByteArray(i).Enabled = True
            frmMon.TextBox_LoByteArray(i).Enabled = True
        Next

        '//Tolボタン
        frmMon.TolPalRdBtn.Text = "ﾕﾆｯﾄ設定" & vbCrLf & "読出"
        frmMon.Button_Mon.Text = "モニタ開始"
        ' -------------------------------------------
        '多重設定ボタン
        frmMon.ToLPalBtn.Text = "多重設定"  '//

        '
        frmAlmDisp.NowIjou(0).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)  '//
        ' &H8000000F has the high bit set, so FromOle treats it as a system color index, not an
        ' RGB value.
        frmAlmDisp.NowIjou(1).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        frmAlmDisp.NowIjou(2).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        frmAlmDisp.NowIjou(3).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        frmAlmDisp.NowIjou(4).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        frmAlmDisp.NowIjou(5).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        frmAlmDisp.NowIjou(6).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        frmAlmDisp.NowIjou(7).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        frmAlmDisp.NowIjou(8).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        frmAlmDisp.NowIjou(9).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        frmAlmDisp.NowIjou(10).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
        frmAlmDisp.NowIjou(11).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)

        ' The alarm checkboxes that OflStart showed are hidden again.
        frmAlmDisp.Check1(0).Visible = False
        frmAlmDisp.Check1(1).Visible = False
        frmAlmDisp.Check1(2).Visible = False
        frmAlmDisp.Check1(3).Visible = False
        frmAlmDisp.Check1(4).Visible = False
        frmAlmDisp.Check1(5).Visible = False
        frmAlmDisp.Check1(6).Visible = False
        frmAlmDisp.Check1(7).Visible = False
        frmAlmDisp.Check1(8).Visible = False
        frmAlmDisp.Check1(9).Visible = False
        frmAlmDisp.Check1(10).Visible = False
        frmAlmDisp.Check1(11).Visible = False

        frmAlmDisp.Command1.Text = "OK"


        '
        showLEDdata()

    End Sub
	
	''' <summary>
	''' Asks WMI for Plug and Play devices of the device class GUID in the query whose names contain
	''' "(COM". It returns their names joined by CRLF, or an empty string when none match.
	''' </summary>
	Private Function GetUseComNo() As String  '//使用COM:=xxを見つける
		
		Dim CP, CPs As Object
		Dim objWMIService As Object
		
		Dim strComputer As String
		Dim NTItems As Short
		Dim strComPort As String  '//使用同じComポートを探す
		
		strComputer = "."
		objWMIService = GetObject("winmgmts:\\" & strComputer & "\root\cimv2")
		CPs = objWMIService.Execquery("Select * from Win32_PNPEntity " & "Where (ClassGuid = '{4D36E978-E325-11CE-BFC1-08002BE10318}') " & "and (Name like '%(COM%)')")
		
		NTItems = CPs.Count
		
		strComPort = ""
		For	Each CP In CPs
			If (strComPort <> "") Then
				
				strComPort = strComPort & vbCrLf
			End If
			
			strComPort = strComPort & CP.Name
		Next 
		
		GetUseComNo = strComPort
		
	End Function
	
	''' <summary>
	''' Returns True when the port is open or a transfer is running, or when a port whose StatusInfo
	''' is 3 has the number in ComPortNum. Each query also rebuilds DlgPtext as a readable list of
	''' ports. A False result shows status 0 through DispCommStatus first.
	''' </summary>
	Public Function ComCheck() As Boolean
		
		Dim objNV As Object
		Dim objWMIProperty As Object
		Dim strCommand As String
		Dim i As Short  '//リストアップするポート数
		Dim ComNo As Object
		Dim objWMIService As Object
		Dim UseComCnt As Short
		Dim ComReady As Short  'しり//10/8
		
		' The WMI check runs only when the port is closed and UaTRXFlg is 0; otherwise the
		' connection counts as ready.
		If (frmMon.Com1.PortOpen = False) And (UaTRXFlg = 0) Then
			
			DlgPtext = ""  '//7/24
			ComReady = 0
			UseComCnt = 0
			
			i = 1
			
			'プロパティデータ取得(WMI から)
			strCommand = "SELECT ProviderType , Caption, StatusInfo " & " FROM Win32_SerialPort WHERE ProviderType IS NOT NULL"
			objWMIService = GetObject("winmgmts:")
			
			objNV = objWMIService.Execquery(strCommand)
			
			For	Each objWMIProperty In objNV
				
				
				' The port number comes from the caption's last three characters: "(COM3)" gives
				' "M3)" and then "3", while "(COM12)" gives "12)" and then "12". Val turns the
				' result into a number.
				ComNo = Right(objWMIProperty.Caption, 3)
				'２桁ＯＫ
				
				If Left(ComNo, 1) = "M" Then
					ComNo = Mid(ComNo, 2, 1)
				Else
					ComNo = Left(ComNo, 2)
				End If
				
				ComNo = Val(ComNo)
				
				DlgPtext = DlgPtext & objWMIProperty.Caption & vbCr & vbLf
				DlgPtext = DlgPtext & objWMIProperty.ProviderType
				
				Select Case objWMIProperty.StatusInfo
					Case 1
						DlgPtext = DlgPtext & "  その他"
					Case 2
						DlgPtext = DlgPtext & "  不明"
					Case 3
                        DlgPtext = DlgPtext & "  使用可能"
                        UseComCnt = 1

                        ' Only ports that report status 3 can match ComPortNum.
                        If ComPortNum = ComNo Then
                            ComReady = 1
                        End If
					Case 4
                        DlgPtext = DlgPtext & "  使用不可"  '//
					Case 5
                        DlgPtext = DlgPtext & "  適用不能"
					Case Else
                        DlgPtext = DlgPtext & "  " & objWMIProperty.StatusInfo
				End Select
				
                DlgPtext = DlgPtext & vbCrLf & vbCrLf
				
				i = i + 1
				
			Next objWMIProperty
            objNV = Nothing  'クリア
        Else

            '
            ComReady = 1

            ' The trailing "*" plus CRLF shows the banner is already there, so repeated calls add
            ' it only once.
            If Not Right(DlgPtext, 3) = "*" & vbCrLf Then
                DlgPtext = vbCrLf & DlgPtext & "              *****  現在 COM" & ComPortNum & "接続中  *****" & vbCrLf
            End If
        End If
		
		If ComReady = 0 Then  '//端子チェックOK　8/18
			
			frmMon.DispCommStatus(0)  '//結果　End Functionの前に
			ComCheck = False
		Else
			ComCheck = True
		End If
		
		
	End Function
	
	'２台目修正IPI
    Public Sub OFLUaTX(ByRef rqc As Short)

        ' Adds rqc to the first empty slot unless it is already waiting ahead of that slot; with
        ' all 7 slots full and no match, slot 6 is overwritten. E.g. {16, 3, 0, …} plus 3 stays
        ' the same, and plus 5 puts 5 in slot 2.
        Dim cc As Short

        For cc = 0 To 6
            If UaTXrq(cc) = 0 Then
                UaTXrq(cc) = rqc
                Exit Sub
            ElseIf UaTXrq(cc) = rqc Then
                Exit Sub
            End If
        Next
        '最大超
        UaTXrq(6) = rqc
    End Sub
	
	''' <summary>
	''' A red Command1 (OLE 255) marks settings not yet written. The user must confirm discarding
	''' them. OK returns True and resets the buttons; Cancel returns False with the colors
	''' unchanged. With no red marker it returns True without asking.
	''' </summary>
	Public Function UntWtchk() As Boolean
		
		If System.Drawing.ColorTranslator.ToOle(frmMon.Command1.BackColor) = 255 Then  '//上書き　変更済み
			If (MsgBox("その操作で、ファイル読込や入力した設定データが破棄されます" & vbCrLf & "操作を実行しますか？", MsgBoxStyle.OkCancel, "設定データ破棄可 / 否") <> MsgBoxResult.Ok) Then
				UntWtchk = False
			Else
				UntWtchk = True
				
				' Clearing both red markers and hiding the cancel button keeps the next call from
				' asking again.
				frmMon.Command1.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
				
				'//7/30
				frmMon.Btn_FileWrite.BackColor = System.Drawing.ColorTranslator.FromOle(&HC0C0C0)
				frmMon.TolFlcansBtn.Visible = False
				
			End If
		Else
			UntWtchk = True
		End If
		
		
	End Function
End Module
