' Partial form class whose shown part builds the display-mode tables and handles disposal; it
' holds a clsPdThData reference that starts as Nothing, a clsCommand created with the form, and
' two eDisplayMode menus.
Partial Public Class frmCheckPdTh
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private Const GRID_ROW_QTY_52IN As Integer = 12

    Private m_PdThData As clsPdThData = Nothing
    Private m_Command As New clsCommand

    ''' <summary>
    ''' Labels 0 to 10 follow the order of m_DisplayModeMenu0, and the last three match the scan-off
    ''' modes that m_DisplayModeMenu1 lists after CheckTh.
    ''' </summary>
    Private m_DisplayModeArray() As String = {"PDチェック", "THチェック", _
                                              "R（消灯）", "R（点灯）", "R（点灯-消灯）", _
                                              "G（消灯）", "G（点灯）", "G（点灯-消灯）", _
                                              "B（消灯）", "B（点灯）", "B（点灯-消灯）", _
                                              "R (SCANなし)", "G (SCANなし)", "B (SCANなし)"}

    Private m_DisplayModeMenu0() As eDisplayMode = {eDisplayMode.CheckPd, eDisplayMode.CheckTh, _
                                                    eDisplayMode.RedOff, eDisplayMode.RedOn, eDisplayMode.RedDiffer, _
                                                    eDisplayMode.GreenOff, eDisplayMode.GreenOn, eDisplayMode.GreenDiffer, _
                                                    eDisplayMode.BlueOff, eDisplayMode.BlueOn, eDisplayMode.BlueDiffer}
    Private m_DisplayModeMenu1() As eDisplayMode = {eDisplayMode.CheckTh, eDisplayMode.RedScanOff, eDisplayMode.GreenScanOff, eDisplayMode.BlueScanOff}

    ''' <summary>
    ''' Field initializers run in declaration order, so both menu arrays must be declared above this
    ''' line or this array would hold Nothing.
    ''' </summary>
    Private m_DisplayModeMenu() As Array = {m_DisplayModeMenu0, m_DisplayModeMenu1}

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Checks for Nothing because components may never be assigned; the base Dispose still runs
        ' in every case.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
