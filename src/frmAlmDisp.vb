' Shows the current abnormalities and a five-entry abnormality history, and in one mode lets the
' user choose current abnormalities to send. On load, the shared bitmask TolAbnrmNow drives twelve
' NowIjou labels, with bit i driving label i. The TolAbnrmHis codes drive five IjouRai labels.
' TolAbnrmDspFl stays at 1 until the form closes. When mdlMain.TolmodVr is 2, twelve Check1 boxes
' appear, and Command1 packs them back into TolAbnrmNow with the same bit layout before calling
' frmMon.ComConn and OFLUaTX; in any other mode Command1 only closes the form.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Friend Class frmAlmDisp
	Inherits System.Windows.Forms.Form
	
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
		Dim kk As Short
		Dim ChkWo As Integer
		
		If mdlMain.TolmodVr = 2 Then

			' Bit i of ChkWo is set when Check1(i) is checked, the same layout frmAlmDisp_Load
			' reads, so twelve boxes give values from 0 to 4095. For example, checking boxes 0 and
			' 3 gives 1 Or 8 = 9.
			ChkWo = 0
			If Check1(0).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 1)
			End If
			If Check1(1).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 2)
			End If
			If Check1(2).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 4)
			End If
			If Check1(3).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 8)
			End If
			If Check1(4).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 16)
			End If
			If Check1(5).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 32)
			End If
			If Check1(6).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 64)
			End If
			If Check1(7).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 128)
			End If
			If Check1(8).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 256)
			End If
			If Check1(9).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 512)
			End If
			If Check1(10).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 1024)
			End If
			If Check1(11).CheckState = System.Windows.Forms.CheckState.Checked Then
				ChkWo = (ChkWo Or 2048)
			End If
			' The new mask replaces TolAbnrmNow before frmMon.ComConn and OFLUaTX run, and the
			' form closes only after both calls return, so an exception in either leaves the form
			' open.
			TolAbnrmNow = ChkWo
			frmMon.ComConn()
			kk = 8
			Call OFLUaTX(kk)
			Me.Close()
		Else
			' Outside mode 2 the check boxes are hidden and the button only closes the form, so
			' TolAbnrmNow is left unchanged.
			Me.Close()
		End If
	End Sub
	
	''' <summary>
	''' Rebuilds every label from shared module state each time the form loads, so reopening the
	''' form reflects the latest values.
	''' </summary>
	Public Sub frmAlmDisp_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		Dim ii As Short
		Dim jj As Integer
		Dim BitWo As Short
		
		' BitWo starts at bit 0 and doubles on each pass, so on pass ii it equals 2^ii, reaching
		' 2048 on pass 11 and 4096 after it, which still fits in a Short.
		BitWo = 1
		' Mode 2 shows the twelve check boxes and captions Command1 for sending; other modes hide
		' them and caption it for closing.
		If mdlMain.TolmodVr = 2 Then
			Check1(0).Visible = True
			Check1(1).Visible = True
			Check1(2).Visible = True
			Check1(3).Visible = True
			Check1(4).Visible = True
			Check1(5).Visible = True
			Check1(6).Visible = True
			Check1(7).Visible = True
			Check1(8).Visible = True
			Check1(9).Visible = True
			Check1(10).Visible = True
			Check1(11).Visible = True
			Command1.Text = "現在発生異常" & vbCrLf & "送信"
		Else
			Check1(0).Visible = False
			Check1(1).Visible = False
			Check1(2).Visible = False
			Check1(3).Visible = False
			Check1(4).Visible = False
			Check1(5).Visible = False
			Check1(6).Visible = False
			Check1(7).Visible = False
			Check1(8).Visible = False
			Check1(9).Visible = False
			Check1(10).Visible = False
			Check1(11).Visible = False
			Command1.Text = "閉じる"
		End If
		' &H8000000F is the OLE system colour for button faces. Every current-abnormality label
		' starts in that neutral colour, and only active ones are turned white below.
		NowIjou(0).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(1).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(2).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(3).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(4).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(5).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(6).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(7).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(8).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(9).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(10).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		NowIjou(11).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
		' Stays 1 while the form is open; frmAlmDisp_FormClosed resets it to 0.
		TolAbnrmDspFl = 1
		
		For ii = 0 To 11
			' A nonzero And result counts as True. For example, TolAbnrmNow = 516 (512 + 4) lights
			' label 2 (E03) and label 9 (E31), each with a bullet and a white background.
			If (TolAbnrmNow And BitWo) Then
				Select Case ii
					Case 0
                        NowIjou(0).Text = "●" & ChrW(&H3000) & "Ｅ０１ 機器異常（ＲＯＭ、多重ＧＡ）"
                        NowIjou(0).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 1
                        NowIjou(1).Text = "●" & ChrW(&H3000) & "Ｅ０２ 機器異常（ＥＥＰＲＯＭ）"
                        NowIjou(1).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 2
                        NowIjou(2).Text = "●" & ChrW(&H3000) & "Ｅ０３ 機器異常（ウォッチドックエラー）"
                        NowIjou(2).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 3
                        NowIjou(3).Text = "●" & ChrW(&H3000) & "Ｅ０４ 機器異常（多重電源異常）"
                        NowIjou(3).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 4
                        NowIjou(4).Text = "●" & ChrW(&H3000) & "Ｅ１１ マスターエラー"
                        NowIjou(4).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 5
                        NowIjou(5).Text = "●" & ChrW(&H3000) & "Ｅ１２ 多重伝送異常"
                        NowIjou(5).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 6
                        NowIjou(6).Text = "●" & ChrW(&H3000) & "Ｅ１３ 子局エラー"
                        NowIjou(6).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 7
                        NowIjou(7).Text = "●" & ChrW(&H3000) & "Ｅ２１ Ethernet通信異常（接続）"
                        NowIjou(7).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 8
                        NowIjou(8).Text = "●" & ChrW(&H3000) & "Ｅ２２ Ethernet通信異常（コマンド）"
                        NowIjou(8).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 9
                        NowIjou(9).Text = "●" & ChrW(&H3000) & "Ｅ３１ ＵＳＢ通信異常"
                        NowIjou(9).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 10
                        NowIjou(10).Text = "●" & ChrW(&H3000) & "Ｅ４１ ＲＳ４２２通信異常"
                        NowIjou(10).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
					Case 11
                        NowIjou(11).Text = "●" & ChrW(&H3000) & "Ｅ４２ ＲＳ４８５通信異常"
                        NowIjou(11).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
				End Select
			Else
				' Inactive rows get two ideographic spaces (ChrW(&H3000)) where active rows have
				' the bullet and one space, which keeps the code text aligned.
				NowIjou(ii).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
				Select Case ii
					Case 0
                        NowIjou(0).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ０１ 機器異常（ＲＯＭ、多重ＧＡ）"
					Case 1
                        NowIjou(1).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ０２ 機器異常（ＥＥＰＲＯＭ）"
					Case 2
                        NowIjou(2).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ０３ 機器異常（ウォッチドックエラー）"
					Case 3
                        NowIjou(3).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ０４ 機器異常（多重電源異常）"
					Case 4
                        NowIjou(4).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ１１ マスターエラー"
					Case 5
                        NowIjou(5).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ１２ 多重伝送異常"
					Case 6
                        NowIjou(6).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ１３ 子局エラー"
					Case 7
                        NowIjou(7).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ２１ Ethernet通信異常（接続）"
					Case 8
                        NowIjou(8).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ２２ Ethernet通信異常（コマンド）"
					Case 9
						' E31 is the only row that can show a bullet without its bit set. When
						' TolUaRXErFl is 1 the bullet appears, but the background keeps the
						' button-face colour set above.
						If TolUaRXErFl = 1 Then
                            NowIjou(9).Text = "●" & ChrW(&H3000) & "Ｅ３１ ＵＳＢ通信異常"
						Else
                            NowIjou(9).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ３１ ＵＳＢ通信異常"
						End If
					Case 10
                        NowIjou(10).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ４１ ＲＳ４２２通信異常"
					Case 11
                        NowIjou(11).Text = ChrW(&H3000) & ChrW(&H3000) & "Ｅ４２ ＲＳ４８５通信異常"
				End Select
			End If
			BitWo = BitWo + BitWo
		Next ii
		
		' Each of the five history slots holds an error number (1–4, 11–13, 21–22, 31, 41–42), not
		' a bit position. For example, history code 21 and bit 7 of TolAbnrmNow both mean E21.
		For ii = 0 To 4
			' Each slot is copied into TolAbnrmHisDsF, recording the values this form last
			' displayed.
			mdlMain.TolAbnrmHisDsF(ii) = mdlMain.TolAbnrmHis(ii)
			If mdlMain.TolAbnrmHis(ii) Then
				' jj saves the label's previous colour so that Case Else can restore it for an
				' unrecognised code.
				jj = System.Drawing.ColorTranslator.ToOle(IjouRai(ii).BackColor)
				IjouRai(ii).BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
				Select Case mdlMain.TolAbnrmHis(ii)
					Case 1
                        ' Text is prefixed with the one-based slot number, so slot 0 holding code
                        ' 21 starts with "1 Ｅ２１".
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ０１" & ChrW(&H3000) & "機器異常（ＲＯＭ、多重ＧＡ）"
					Case 2
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ０２" & ChrW(&H3000) & "機器異常 (ＥＥＰＲＯＭ）"
					Case 3
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ０３" & ChrW(&H3000) & "機器異常（ウォッチドックエラー）"
					Case 4
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ０４" & ChrW(&H3000) & "機器異常（多重電源異常）"
					Case 11
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ１１" & ChrW(&H3000) & "マスターエラー"
					Case 12
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ１２" & ChrW(&H3000) & "多重伝送異常"
					Case 13
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ１３" & ChrW(&H3000) & "子局エラー"
					Case 21
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ２１" & ChrW(&H3000) & "Ethernet通信異常（接続）"
					Case 22
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ２２" & ChrW(&H3000) & "Ethernet通信異常（コマンド）"
					Case 31
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ３１" & ChrW(&H3000) & "USB通信異常"
					Case 41
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ４１" & ChrW(&H3000) & "RS422通信異常"
					Case 42
                        IjouRai(ii).Text = CStr(ii + 1) & " Ｅ４２" & ChrW(&H3000) & "RS485通信異常"
					Case Else
						' An unrecognised nonzero code gets its earlier colour back, and its text
						' is not changed.
						IjouRai(ii).BackColor = System.Drawing.ColorTranslator.FromOle(jj)
				End Select
			Else
				' An empty slot (0) shows only its number on the neutral background.
				IjouRai(ii).BackColor = System.Drawing.ColorTranslator.FromOle(&H8000000F)
				IjouRai(ii).Text = CStr(ii + 1)
			End If
		Next ii
	End Sub
	
	''' <summary>
	''' Clears the open flag set in frmAlmDisp_Load, whichever way the form is closed.
	''' </summary>
	Private Sub frmAlmDisp_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
		mdlMain.TolAbnrmDspFl = 0
	End Sub
End Class
