' Drives a signal generator over GPIB from a single form. Form1_Load fills in the defaults and
' disables the device buttons. GpibClear initializes the GPIB interface, clears the device and
' locks out its front panel, and only after that succeeds can SelfTest and OutOn run. OutOn builds
' one SCPI command from the chosen waveform, frequency and voltage, sends it, then queries the
' waveform, amplitude and frequency back into the monitor boxes. OutOff turns the output off, and
' the two buttons enable each other. Any nonzero driver result is shown in Com, and all handlers
' share the address and the TxBuf/RxBuf fields.
Option Strict Off
Option Explicit On
Friend Class Form1
	Inherits System.Windows.Forms.Form
	'==================================================================================
	'	サンプルプログラム
	'	機種：SG4105
	'	GPIBカード：PCI-GPIB,PCI/2-GPIB,PCI-GPIB+
	'==================================================================================
	

    ' --------------------------------------------------------------------------------------
    ' 《 終了ボタン 》
    ' --------------------------------------------------------------------------------------
    Private Sub Cancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Cancel.Click
        Dim Result As Short

        Result = PCIGPIBAX.gplcl("")
        ' The form closes only when gplcl returns zero; a nonzero code is shown in Com and the
        ' form stays open so the user can try again.
        If Result Then
            'エラーの発生時
            Com.Text = "gplcl()ｴﾗｰ : " & CStr(Result)
        Else
            'エラーの無い時
            Me.Close()
        End If
    End Sub

    ' --------------------------------------------------------------------------------------
    ' 《 OFFボタン 》
    ' --------------------------------------------------------------------------------------
    Private Sub OutOff_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OutOff.Click
        Dim Result As Short

        TxBuf = New String(Chr(0), 256)

        '出力をOFFする
        TxBuf = ":OUTP OFF"
        Result = PCIGPIBAX.gpwrt(GpAdrsBuf, TxBuf)
        ' On success the monitors are cleared, because they describe output that is now off.
        If Result Then
            'エラーの発生時
            Com.Text = "gpwrt()ｴﾗｰ : " & CStr(Result)
        Else
            'エラーの無い時

            'モニター
            WAVEMONITOR.Text = ""
            VOLTMONITOR.Text = ""
            FREQMONITOR.Text = ""

            '出力ON/OFFボタン
            OutOff.Enabled = False
            OutOn.Enabled = True
        End If
    End Sub

    ' --------------------------------------------------------------------------------------
    ' 《出力ONボタン 》
    ' --------------------------------------------------------------------------------------
    Private Sub OutOn_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OutOn.Click
        Dim Result As Short

        Dim InFrq As Double
        Dim InVol As Double


        'モニター
        Com.Refresh()
        Com.Text = ""

        TxBuf = New String(Chr(0), 256)
        ' RxBuf is filled with 256 NUL characters because gpred receives Len(RxBuf) as its read
        ' length; each later read refills it to the same length before use.
        RxBuf = New String(Chr(0), 256)

        '波形を選択
        Select Case True
            Case SIN.Checked
                TxBuf = ":FUNC SIN"
            Case TRI.Checked
                TxBuf = ":FUNC TRI"
            Case SQU.Checked
                TxBuf = ":FUNC SQU"
            Case PULS.Checked
                TxBuf = ":FUNC PULS"
            Case RAMP.Checked
                TxBuf = ":FUNC RAMP"
            Case DC.Checked
                TxBuf = ":FUNC DC"
        End Select

        '指定周波数の設定
        InFrq = Val(INFREQ.Text)

        '周波数を指定する
        TxBuf = TxBuf & ";:FREQ "
        TxBuf = TxBuf & CStr(InFrq)

        '指定電圧の設定
        InVol = Val(INVOLT.Text)

        'OFFSETをOFFにし、電圧を指定する
        TxBuf = TxBuf & ";:OFFS:STAT OFF;:AMPL "
        TxBuf = TxBuf & CStr(InVol)


        '出力をONする
        TxBuf = TxBuf & ";:OUTP ON"
        ' All settings go out in one write, joined by semicolons. With the load-time defaults this
        ' is ":FUNC SIN;:FREQ 1000;:OFFS:STAT OFF;:AMPL 3;:OUTP ON".
        Result = PCIGPIBAX.gpwrt(GpAdrsBuf, TxBuf)


        ' A failed write returns before the buttons are toggled, so OutOn stays enabled for
        ' another attempt.
        If Result Then
            'エラーの発生時
            Com.Text = "gpwrt()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If


        '出力ONされている波形情報をSG4105に問い合わせる
        TxBuf = ":FUNC?"
        ' Each query is written and then read back before the next one is sent, so every gpred
        ' pairs with the query just before it.
        Result = PCIGPIBAX.gpwrt(GpAdrsBuf, TxBuf)
        If Result Then
            'エラーの発生時
            Com.Text = "gpwrt()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If

        'SG4105からの返事を返す
        Result = PCIGPIBAX.gpred(GpAdrsBuf, RxBuf, Len(RxBuf))
        If Result Then
            'エラーの発生時
            Com.Text = "gpred()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If
        WAVEMONITOR.Text = RxBuf


        '出力ONされている電圧情報をSG4105に問い合わせる
        TxBuf = ":AMPL?"
        Result = PCIGPIBAX.gpwrt(GpAdrsBuf, TxBuf)
        If Result Then
            'エラーの発生時
            Com.Text = "gpwrt()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If

        'SG4105からの返事を返す
        RxBuf = New String(Chr(0), 256)
        Result = PCIGPIBAX.gpred(GpAdrsBuf, RxBuf, Len(RxBuf))
        If Result Then
            'エラーの発生時
            Com.Text = "gpred()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If
        VOLTMONITOR.Text = RxBuf


        '出力ONされている周波数情報をSG4105に問い合わせる
        TxBuf = ":FREQ?"
        Result = PCIGPIBAX.gpwrt(GpAdrsBuf, TxBuf)
        If Result Then
            'エラーの発生時
            Com.Text = "gpwrt()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If

        'SG4105からの返事を返す
        RxBuf = New String(Chr(0), 256)
        Result = PCIGPIBAX.gpred(GpAdrsBuf, RxBuf, Len(RxBuf))
        If Result Then
            'エラーの発生時
            Com.Text = "gpred()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If
        FREQMONITOR.Text = RxBuf


        '出力ON/OFFボタン
        OutOff.Enabled = True
        ' The buttons toggle only after all three read-backs succeed. If any query fails, OutOff
        ' stays disabled even though the setting write went through.
        OutOn.Enabled = False
    End Sub


    ' --------------------------------------------------------------------------------------
    ' 《 初期値の設定 》
    ' --------------------------------------------------------------------------------------
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' GpAdrsBuf is a String, so with Option Strict Off the 4 is stored as "4". The
        ' controller's own address MyGpibAdrs is 1.
        GpAdrsBuf = 4
        SG4105GpAddress.Text = GpAdrsBuf

        MyGpibAdrs = 1
        MyGpAddress.Text = CStr(MyGpibAdrs)

        ' 初期設定

        ' セルフテスﾄボタン
        SelfTest.Enabled = False

        ' 出力ON/OFFボタン
        OutOn.Enabled = False
        ' The device buttons start disabled and are enabled only by a successful GpibClear, which
        ' forces initialization before any instrument command is sent.
        OutOff.Enabled = False

        ' 周波数設定
        INFREQ.Text = "1000"

        ' 電圧設定
        INVOLT.Text = "3"

        ' モニター
        WAVEMONITOR.Text = ""
        VOLTMONITOR.Text = ""
        FREQMONITOR.Text = ""

        ' コメント
        Com.Text = ""

        ' 波形
        SIN.Checked = True
    End Sub

    ' --------------------------------------------------------------------------------------
    ' 《 GPIB初期化 》
    ' --------------------------------------------------------------------------------------
    Private Sub GpibClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GpibClear.Click
        Dim Result As Short


        Com.Refresh()

        ' モニター
        Com.Text = ""

        ' GPIB ｱﾄﾞﾚｽ ｾｯﾄ
        GpAdrsBuf = SG4105GpAddress.Text

        ' GPIB 初期化
        Result = PCIGPIBAX.gpinit(MyGpibAdrs, 0, 0)
        ' Each step stops at the first nonzero result and leaves the buttons unchanged, so
        ' GpibClear stays enabled for a retry.
        If Result Then
            ' ｴﾗｰの発生があった場合
            Com.Text = "gpinit()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If

        ' The results of gpcli and gpren are not checked, unlike the surrounding calls.
        PCIGPIBAX.gpcli()

        ' REN Line ON
        PCIGPIBAX.gpren()

        ' GPIB 1秒ﾀｲﾑｱｳﾄ
        Result = PCIGPIBAX.gptmout(5)
        If Result Then
            ' ｴﾗｰの発生があった場合
            Com.Text = "gptmout()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If

        ' DEVICE CLEAR
        Result = PCIGPIBAX.gpclr(GpAdrsBuf)
        If Result Then
            ' ｴﾗｰの発生があった場合
            Com.Text = "gpclr()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If

        PCIGPIBAX.gpwait(1)
        ' ﾛｰｶﾙﾛｯｸｱｳﾄ
        Result = PCIGPIBAX.gpllo()
        If Result Then
            ' ｴﾗｰの発生があった場合
            Com.Text = "gpllo()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If

        ' GPIB初期化正常終了
        ' セルフテスﾄボタン
        SelfTest.Enabled = True

        ' 出力ON/OFFボタン
        OutOn.Enabled = True

        ' GPIB初期化 /解除
        GpibClear.Enabled = False

        ' 完了メッセージ
        Com.Text = "GPIB初期化正常終了"
    End Sub

    ' --------------------------------------------------------------------------------------
    ' 《 セルフテスﾄボタン 》
    ' --------------------------------------------------------------------------------------
    Private Sub SelfTest_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SelfTest.Click
        Dim Result As Short

        TxBuf = New String(Chr(0), 256)
        RxBuf = New String(Chr(0), 256)

        '作動状態確認をSG4105に問い合わせる
        TxBuf = "*TST?"
        Result = PCIGPIBAX.gpwrt(GpAdrsBuf, TxBuf)
        If Result Then
            'エラーの発生時
            Com.Text = "gpwrt()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If

        'SG4105からの返事を返す
        Result = PCIGPIBAX.gpred(GpAdrsBuf, RxBuf, Len(RxBuf))
        If Result Then
            'エラーの発生時
            Com.Text = "gpred()ｴﾗｰ : " & CStr(Result)
            Exit Sub
        End If

        ' "*TST?" is the IEEE 488.2 self-test query, which replies 0 for a pass. Only the first
        ' character is compared here, so any reply starting with "0" counts as normal and anything
        ' else, including "+0", counts as abnormal.
        If Microsoft.VisualBasic.Left(RxBuf, 1) = "0" Then
            MsgBox("SELF TEST結果 = 【 正常 】です。")
        Else
            MsgBox("SELF TEST結果 = 【 異常 】です。", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Shared by all handlers: GpAdrsBuf is the device address as text, MyGpibAdrs is passed to
    ''' gpinit, and TxBuf and RxBuf hold the last command and reply.
    ''' </summary>
    Public GpAdrsBuf As String
    Public MyGpibAdrs As Short
    Public TxBuf As String
    Public RxBuf As String
End Class
