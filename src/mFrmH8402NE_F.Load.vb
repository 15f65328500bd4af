' Sets up the main form when it loads and prepares the shared module-level state the rest of the
' program reads. The load handler first fixes the window's look, then starts the shared common
' object gobjCommDB and opens its connection. It then gives that connection and object to
' gobjLBCNT and gobjTanto, records the start date and time, and copies each XML initial setting
' into a ModH1205MT_Main global. If start-up or opening the database fails, a message is shown and
' the process ends before any later global is set.
Option Strict Off
Option Explicit On

Partial Public Class mFrmH8402NE_F
    Inherits System.Windows.Forms.Form

    Private Sub mFrmH1205MT_FormClosed(ByVal sender As System.Object, _
                                       ByVal e As System.Windows.Forms.FormClosedEventArgs) _
                            Handles Me.FormClosed

    End Sub

    ''' <summary>
    ''' Every step below depends on the one before it, so a failed start or database open ends
    ''' the program before the shared connection and the later globals are set.
    ''' </summary>
    Private Sub mFrmH1205MT_Load(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                             Handles MyBase.Load

        ' The version shown to the user is the assembly's product version with "Ver " in front of
        ' it.
        ModH1205MT_Main.gstrVER = "Ver " & Me.ProductVersion
        ' With no control box, a blank title and a fixed 3D border, the user cannot close or
        ' resize the window from its frame.
        ControlBox = False
        Me.Text = " "
        SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D

        ' The startup folder is given to gobjCommDB before pfc共通開始 runs, so the start routine
        ' already has it.
        ModH1205MT_Main.gstrAPL_PATH = System.Windows.Forms.Application.StartupPath
        ModH1205MT_Main.gobjCommDB.mstrPATH = ModH1205MT_Main.gstrAPL_PATH

        If Not ModH1205MT_Main.gobjCommDB.pfc共通開始(Nothing) Then
            MsgBox("プログラム開始できませんでした。強制終了いたします。", MsgBoxStyle.OkOnly)
            End
            Exit Sub
        End If

        ' AndAlso short-circuits, so pfcDBOpen is called only when the connection is closed. An
        ' already open connection is kept and passes this check.
        If ModH1205MT_Main.gobjCommDB.CommConnection.State = ConnectionState.Closed AndAlso Not ModH1205MT_Main.gobjCommDB.pfcDBOpen() Then
            MsgBox("データベースに接続できませんでした。強制終了いたします。", MsgBoxStyle.OkOnly)
            End
            Exit Sub
        End If

        ' Both helper objects get the same connection and the same common object, so they work
        ' against one database session.
        ModH1205MT_Main.gobjLBCNT.mcnnMate = ModH1205MT_Main.gobjCommDB.mcnnMate
        ModH1205MT_Main.gobjTanto.mcnnMate = ModH1205MT_Main.gobjCommDB.mcnnMate
        ModH1205MT_Main.gobjLBCNT.mobjcommDB = ModH1205MT_Main.gobjCommDB
        ModH1205MT_Main.gobjTanto.mobjcommDB = ModH1205MT_Main.gobjCommDB

        ' mintSYSDATE and mintSYSDATE_Time are read right after this call.
        ModH1205MT_Main.gobjCommDB.pfcGetSysdate()
        ModH1205MT_Main.gintSTART_Date = ModH1205MT_Main.gobjCommDB.mintSYSDATE
        ModH1205MT_Main.gintSTART_Time = ModH1205MT_Main.gobjCommDB.mintSYSDATE_Time

        ' Option Strict Off allows these late conversions from the XML values. A value that cannot
        ' be converted raises InvalidCastException, and nothing in this handler catches it. A
        ' fractional numeric string is rounded to the nearest even number, so "2.5" becomes 2.
        ModH1205MT_Main.gintIni会社 = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml会社)
        ModH1205MT_Main.gintIni店舗 = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml店舗)
        ModH1205MT_Main.gstrIni名称 = ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml名称
        ModH1205MT_Main.gintIni端末 = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml端末)
        ModH1205MT_Main.gstrIni端末名称 = ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml端末名称
        ModH1205MT_Main.glngIni担当者 = CLng(ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml担当者)
        ModH1205MT_Main.gintInt複数起動 = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml複数起動)
        ModH1205MT_Main.gstrIniオラクル = ModH1205MT_Main.gobjCommDB.Xml初期設定.Xmlオラクル
        ModH1205MT_Main.gstrIniCSV_READ_PATH = ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlCSV_READ_PATH
        ModH1205MT_Main.gstrIniCSV_READ_PATHLast = ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlCSV_READ_PATHLast
        ModH1205MT_Main.gintIniCSV_READ_Last = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlCSV_READ_Last)
        ModH1205MT_Main.gstrIniCSV_WRITE_PATH = ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATH
        ModH1205MT_Main.gstrIniCSV_WRITE_PATHLast = ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlCSV_WRITE_PATHLast
        ModH1205MT_Main.gintIniCSV_WRITE_Last = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlCSV_WRITE_Last)
        ModH1205MT_Main.gstrIniEXCEL_PATH = ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlEXCEL_PATH
        ModH1205MT_Main.gstrIniPDF_PATH = ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlPDF_PATH
        ModH1205MT_Main.gstrIniLOG_PATH = ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlLOG_PATH
        ModH1205MT_Main.gstrIniLOG = ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlLOG
        ModH1205MT_Main.gintIni端末Level = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml端末Level)
        ModH1205MT_Main.gintIni担当Level = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml担当Level)
        ModH1205MT_Main.gintIniメンテMode = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlメンテMode)
        ' CBool accepts "True" or "False" and numeric strings, where "0" becomes False and any
        ' other number becomes True.
        ModH1205MT_Main.gblnIni実行chk = CBool(ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml実行チェック)
        ModH1205MT_Main.gintIniSuperPassWord = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlSuperPassWord)
        ModH1205MT_Main.gintIniPrintNo = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.XmlPrintNo)
        ModH1205MT_Main.gintIni検索 = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml検索)
        ModH1205MT_Main.gintIni処理店舗 = CInt(ModH1205MT_Main.gobjCommDB.Xml初期設定.Xml処理店舗)

    End Sub

End Class
