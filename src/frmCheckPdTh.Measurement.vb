Partial Public Class frmCheckPdTh
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn301 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn302 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn303 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn304 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn305 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn306 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn307 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn308 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn309 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn310 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn311 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn312 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn313 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn314 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn315 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn316 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn317 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn318 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn319 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn320 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn321 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn322 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn323 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn324 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn325 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Its SelectedIndex is read and written as an eScanMode value. btnMeas_Click compares it with
    ''' ScanOn to choose MeasPdTh or MeasScanOff. SetScanMode sets it after a measurement, a load or
    ''' form start, so the next measurement uses the mode now on display.
    ''' </summary>
    Friend WithEvents cmbScanMode As System.Windows.Forms.ComboBox
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' MeasPdTh and MeasScanOff both scale Value against Maximum after each read step and put it
    ''' back to 0 at the end. When a step throws, the bar keeps the last value it reached.
    ''' </summary>
    Friend WithEvents prbRead As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn176 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn177 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn178 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn179 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn180 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn181 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn182 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn183 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn184 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn185 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn186 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn187 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn188 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn189 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn190 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn191 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn192 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn193 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn194 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn195 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn196 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn197 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn198 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn199 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn200 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSetting As System.Windows.Forms.Button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' RefreshDisplay writes m_PdThData.StartDateTime here. For measured data this is the time
    ''' btnMeas_Click stamped; for loaded data it is whatever StartDateTime ReadLogFile left in the
    ''' object.
    ''' </summary>
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnLoadData As System.Windows.Forms.Button
    Friend WithEvents btnSetLimit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn151 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn155 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn159 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn163 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn169 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn170 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn171 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn172 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn173 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn174 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn175 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn201 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn202 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn203 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn204 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn205 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn206 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn207 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn208 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn209 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn210 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn211 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn212 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn213 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn214 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn215 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn216 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn217 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn218 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn219 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn220 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn221 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn222 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn223 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn224 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn225 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn226 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn227 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn228 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn229 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn230 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn231 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn232 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn233 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn234 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn235 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn236 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn237 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn238 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn239 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn240 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn241 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn242 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn243 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn244 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn245 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn246 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn247 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn248 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn249 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn250 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn251 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn252 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn253 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn254 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn255 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn256 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn257 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn258 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn259 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn260 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn261 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn262 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn263 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn264 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn265 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn266 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn267 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn268 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn269 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn270 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn271 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn272 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn273 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn274 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn275 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' btnLoadData_Click sets its Filter before each ShowDialog and reads FileName only after OK.
    ''' </summary>
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Its Value is a position in the current menu, m_DisplayModeMenu(m_ViewScanMode), and
    ''' SetScanMode sets Maximum to that menu's last index. Setting Value from code does not raise
    ''' Scroll, which is why SetScanMode also writes the label itself.
    ''' </summary>
    Friend WithEvents scbDisplayMode As System.Windows.Forms.VScrollBar
    ''' <summary>
    ''' Shows the m_DisplayModeArray text for the chosen menu entry. SetScanMode and
    ''' scbDisplayMode_Scroll write it, and clicking it hands focus to the scroll bar.
    ''' </summary>
    Friend WithEvents lblDisplayMode As System.Windows.Forms.Label
    ''' <summary>
    ''' The form drives this grid through ClearData, SetCellCount and SetPdThData, and sizes itself
    ''' from AllCellWidth and AllCellHeight. Both the measure path and the load path call
    ''' SetCellCount, then ChangeWindowSize, then RefreshDisplay.
    ''' </summary>
    Friend WithEvents dgvPdTh As LedTconFirmUp.clsPdThGrid
    Friend WithEvents DataGridViewTextBoxColumn276 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn277 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn278 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn279 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn280 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn281 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn282 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn283 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn284 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn285 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn286 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn287 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn288 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn289 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn290 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn291 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn292 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn293 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn294 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn295 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn296 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn297 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn298 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn299 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn300 As System.Windows.Forms.DataGridViewTextBoxColumn

    ''' <summary>
    ''' The menu arrays hold these numeric values and RefreshDisplay casts them back, so reordering
    ''' the members changes what each menu entry shows.
    ''' </summary>
    Public Enum eDisplayMode
        CheckPd
        CheckTh
        RedOff
        RedOn
        RedDiffer
        GreenOff
        GreenOn
        GreenDiffer
        BlueOff
        BlueOn
        BlueDiffer
        ''' <summary>
        ''' These three are the scan-off views. MeasLine fills the clsPdThData.eDataMode members of
        ''' the same names when its scanOff argument is True, which only MeasScanOff passes.
        ''' </summary>
        RedScanOff
        GreenScanOff
        BlueScanOff
    End Enum
    ''' <summary>
    ''' These values are used as combo box indices, so their order must match the items in
    ''' cmbScanMode.
    ''' </summary>
    Private Enum eScanMode
        ScanOn
        ScanOff
    End Enum
    ''' <summary>
    ''' Chooses which inner array of m_DisplayModeMenu the scroll bar indexes in
    ''' scbDisplayMode_Scroll, RefreshDisplay and SetScanMode. SetScanMode writes it together with
    ''' cmbScanMode, but btnMeas_Click reads the combo box, not this field, to pick the measurement.
    ''' </summary>
    Private m_ViewScanMode As eScanMode

    ''' <summary>
    ''' The limit dialog is modal, so RefreshDisplay runs only after it closes and redraws the
    ''' current data with the current display mode. With no data yet, RefreshDisplay returns at
    ''' once.
    ''' </summary>
    Private Sub btnSetLimit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetLimit.Click
        frmPdThLimitSetting.ShowDialog()
        RefreshDisplay()
    End Sub

    ''' <summary>
    ''' No refresh follows this dialog. MakeLogPathName builds a new clsPdThSetting on each call and
    ''' reads LogFolder then, so the next measurement looks up its log folder after this dialog has
    ''' closed.
    ''' </summary>
    Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click
        frmPdThSetting.ShowDialog()
    End Sub

    ''' <summary>
    ''' Measures a whole grid from the device into a new clsPdThData, writes it to a log file, and
    ''' only then makes it the displayed data. Any exception from the device reads, the register
    ''' writes or the log path and write ends up in the message box below.
    ''' </summary>
    Private Sub btnMeas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeas.Click
        ' The controls are enabled again after the Try block, so they come back even when the
        ' measurement fails.
        SetControlsEnable(False)
        Try
            ' The grid is emptied before any device access, while m_PdThData still holds the
            ' previous data; RefreshDisplay repaints from m_PdThData later.
            dgvPdTh.ClearData()
            Dim CurPdTh As clsPdThData
            Dim LogPathName As Object
            ' CreatePdThData makes five one-byte register reads: one for the area number, one for
            ' GetFpgaVersion and three for GetSubMVersion. A failing read stops the measurement
            ' before any line is read. Its Object result is converted to clsPdThData implicitly.
            CurPdTh = CreatePdThData()
            ' StartDateTime is taken after those reads and before the first line read. The same
            ' value names the log file and appears in lblDateTime.
            CurPdTh.StartDateTime = Now

            ' Any index other than ScanOn takes the Else branch, including -1 when nothing is
            ' selected, so an empty selection measures in scan-off mode.
            If cmbScanMode.SelectedIndex = eScanMode.ScanOn Then
                MeasPdTh(CurPdTh)
            Else
                MeasScanOff(CurPdTh)
            End If

            ' The log file is written before the result becomes m_PdThData. If the folder is
            ' missing or the write fails, the previous result stays on screen.
            LogPathName = MakeLogPathName(CurPdTh.StartDateTime)
            CurPdTh.WriteLogFile(LogPathName)

            '表示用にデータコピー
            m_PdThData = CurPdTh

            'dgvデータ作成
            dgvPdTh.SetCellCount(m_PdThData.ColSize, m_PdThData.RowSize)
            ' ChangeWindowSize reads the grid's total cell width and height, so it is called after
            ' SetCellCount has given the grid the new column and row counts.
            ChangeWindowSize()

            'データ表示
            RefreshDisplay()

        Catch ex As Exception
            ' Only ex.Message is shown, with no stack trace or inner exception text.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)

        End Try
        SetControlsEnable(True)
    End Sub

    ''' <summary>
    ''' Reads a log file chosen by the user into a new clsPdThData and shows it the same way as a
    ''' measurement, picking the scan mode menu from what the file contains. No device access
    ''' happens here.
    ''' </summary>
    Private Sub btnLoadData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadData.Click
        SetControlsEnable(False)
        ' The first filter entry, text log files (*.txt), is the default choice; the second lists
        ' all files.
        dlgOpen.Filter = "ログファイル(*.txt)|*.txt|全てのファイル|*.*"
        ' Cancel skips everything up to the final SetControlsEnable, so m_PdThData, the grid and
        ' the scan mode stay as they were.
        If dlgOpen.ShowDialog = Windows.Forms.DialogResult.OK And dlgOpen.FileName <> "" Then
            Try
                Dim strPathName As String
                Dim CurPdTh As clsPdThData
                strPathName = dlgOpen.FileName
                CurPdTh = New clsPdThData()
                ' If ReadLogFile throws, m_PdThData is not replaced. An exception raised after the
                ' assignment below still reaches the same message box, with the new object already
                ' in m_PdThData.
                CurPdTh.ReadLogFile(strPathName)

                '表示用にデータコピー
                m_PdThData = CurPdTh

                ' Only MeasPdTh records scan-on data. A log that contains RedOn is therefore shown
                ' with the scan-on menu, and any other log uses the scan-off menu.
                If m_PdThData(clsPdThData.eDataMode.RedOn).Exist Then
                    ' SetScanMode also moves cmbScanMode, so a measurement started after loading
                    ' uses the loaded log's mode. It also returns the scroll bar to entry 0 of the
                    ' chosen menu.
                    SetScanMode(eScanMode.ScanOn)
                Else
                    SetScanMode(eScanMode.ScanOff)
                End If

                'dgvデータ作成
                dgvPdTh.SetCellCount(m_PdThData.ColSize, m_PdThData.RowSize)
                ChangeWindowSize()

                'データ表示
                RefreshDisplay()
            Catch ex As Exception
                ' The message starts with a fixed line saying that a file read error occurred,
                ' followed by ex.Message on the next line.
                MsgBox("ファイル読み込みでエラーが発生しました" & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If
        SetControlsEnable(True)
    End Sub

    ''' <summary>
    ''' Clicking the label moves keyboard focus to scbDisplayMode, so the arrow keys then step
    ''' through the display modes without a click on the scroll bar itself.
    ''' </summary>
    Private Sub lblDisplayMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDisplayMode.Click
        scbDisplayMode.Focus()
    End Sub

    ''' <summary>
    ''' Each user scroll updates the label and repaints the grid from m_PdThData. With no data
    ''' loaded, only the label changes, since RefreshDisplay returns early.
    ''' </summary>
    Private Sub scbDisplayMode_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles scbDisplayMode.Scroll
        ' The scroll bar value is an index into the menu for the current scan mode, not an
        ' eDisplayMode value.
        lblDisplayMode.Text = m_DisplayModeArray(m_DisplayModeMenu(m_ViewScanMode)(scbDisplayMode.Value))
        RefreshDisplay()
        ' Focus is returned to the scroll bar so that the keyboard keeps stepping through the
        ' display modes.
        scbDisplayMode.Focus()
    End Sub

    ''' <summary>
    ''' At start the form has no data, so only the grid shape, the window size and the scan-on menu
    ''' are set; RefreshDisplay is not called.
    ''' </summary>
    Private Sub frmCheckPdTh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A 24x24 grid is shown until data has been measured or loaded.
        dgvPdTh.SetCellCount(24, 24)
        ChangeWindowSize()
        ' Selecting ScanOn here also sets cmbScanMode to index 0, so a first measurement made
        ' without touching the combo box runs MeasPdTh.
        SetScanMode(eScanMode.ScanOn)
    End Sub

    ''' <summary>
    ''' Repaints from m_PdThData using the entry of the current scan mode's menu under the scroll
    ''' bar. It does not change the grid's cell count, which is why the callers that bring in new
    ''' data call SetCellCount first.
    ''' </summary>
    Private Sub RefreshDisplay()
        ' Nothing is drawn before the first measurement or load, which lets btnSetLimit_Click and
        ' the scroll handler call this at any time.
        If m_PdThData Is Nothing Then Exit Sub
        ' The Date is converted to text implicitly, using the current culture's date and time
        ' format.
        lblDateTime.Text = m_PdThData.StartDateTime
        dgvPdTh.SetPdThData(m_PdThData, CType(m_DisplayModeMenu(m_ViewScanMode)(scbDisplayMode.Value), eDisplayMode))
    End Sub

    ''' <summary>
    ''' Fits the form around the grid. For example, a grid whose cells add up to 600 by 600 pixels
    ''' gives a form of 615 by 762.
    ''' </summary>
    Private Sub ChangeWindowSize()
        With dgvPdTh
            ' The fixed margins of 15 and 162 leave room for the controls around the grid. They
            ' must change if that layout changes.
            Me.Width = .AllCellWidth + 15
            Me.Height = .AllCellHeight + 162
        End With
    End Sub

    ''' <summary>
    ''' Builds the full path of a new log file from the configured folder and the start time. For
    ''' example, a start time of 14:05:09 gives a name ending in _140509.txt, since HH is the
    ''' 24-hour clock.
    ''' </summary>
    Private Function MakeLogPathName(ByVal dateTime As Date) As String
        Dim strLogFolder As String
        Dim objPdThSetting As New clsPdThSetting
        Dim strDataTime As String
        Dim strPathName As String

        ' A new clsPdThSetting is made for each call, and the folder is read from it through the
        ' LogFolder key.
        strLogFolder = objPdThSetting.GetValue(clsPdThSetting.eKeys.LogFolder)
        ' When the setting is empty, the desktop is used. A folder that does not exist throws an
        ' error here.
        If strLogFolder = "" Then
            strLogFolder = My.Computer.FileSystem.SpecialDirectories.Desktop
        End If
        ' The exception message carries the folder path, and btnMeas_Click shows it in its message
        ' box. By then the device has already been measured, but that data is dropped because
        ' CurPdTh never becomes m_PdThData.
        If Not (System.IO.Directory.Exists(strLogFolder)) Then
            Throw New Exception("フォルダが存在しません:" & strLogFolder)
        End If

        ' The name has a two-digit year and the time to the second. Two measurements started
        ' within the same second get the same name.
        strDataTime = String.Format("PhotoDet_{0:yyMMdd_HHmmss}.txt", dateTime)
        strPathName = strLogFolder & "\" & strDataTime

        Return strPathName
    End Function

    ''' <summary>
    ''' Makes the empty data object for a measurement, sized from the device's area number and
    ''' stamped with both version strings. It is declared as Object but returns a clsPdThData
    ''' whenever it returns at all.
    ''' </summary>
    Private Function CreatePdThData() As Object
        Dim chgPdthData As clsPdThData

        Try
            chgPdthData = New clsPdThData()

            ' The size also sets the pass count: a 28x28 grid leads MeasPdTh and MeasScanOff to 7
            ' passes of 4 rows, and 24x24 to 6 passes, since both test RowSize = 28.
            If GetAreaNum() = 0 Then
                chgPdthData.ColSize = 28
                chgPdthData.RowSize = 28
            Else
                chgPdthData.ColSize = 24
                chgPdthData.RowSize = 24
            End If
            ' The versions are read after the size is set and stored as strings in the object. A
            ' failed read throws out of this function with no object returned.
            chgPdthData.FpgaVersion = GetFpgaVersion()
            chgPdthData.SubMVersion = GetSubMVersion()
            Return chgPdthData

        Catch ex As Exception
            ' Throw ex passes the same exception object up, keeping its message, but the stack
            ' trace now starts here.
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads one byte from register 0 and keeps its low two bits. For example, a byte of &amp;H04
    ''' gives 4 And 3 = 0, which still selects the 28x28 grid, while &amp;H05 gives 1 and selects
    ''' 24x24.
    ''' </summary>
    Private Function GetAreaNum() As Byte
        Dim bytCmdBuf(1) As Byte
        Dim bytData() As Byte = Nothing
        Dim intSize As Integer

        Try
            ' The command is COM_REGISTER followed by the register address, and intSize is passed
            ' as the expected reply size. GetFpgaVersion and GetSubMVersion build their commands
            ' the same way.
            bytCmdBuf(0) = clsCommand.COM_REGISTER
            bytCmdBuf(1) = &H0
            intSize = 1
            ' When the send fails, an exception is thrown, and btnMeas_Click shows it in a message
            ' box.
            If m_Command.SendCommandAndCheckSize(bytCmdBuf, bytData, intSize, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If

            ' Only the low two bits are used. A value of 0 makes CreatePdThData use a 28x28 grid,
            ' and any other value gives 24x24.
            Return CByte(bytData(0) And 3)


        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads register &amp;H3F and turns its single byte into a three-part version string.
    ''' </summary>
    Private Function GetFpgaVersion() As String
        Dim bytCmdBuf(1) As Byte
        Dim bytData() As Byte = Nothing
        Dim intSize As Integer
        Dim strVersion1 As String
        Dim strVersion2 As String
        Dim strVersion3 As String

        Try
            bytCmdBuf(0) = clsCommand.COM_REGISTER
            bytCmdBuf(1) = &H3F
            intSize = 1
            If m_Command.SendCommandAndCheckSize(bytCmdBuf, bytData, intSize, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If

            ' One byte holds three fields: bits 7-6, bits 5-2 and bits 1-0. For example, &HB6
            ' gives 182\64=2, 45 And 15=13 and 2, which makes "2.13.2".
            strVersion1 = CLng(bytData(0) \ 64) And 3
            strVersion2 = CLng(bytData(0) \ 4) And 15
            strVersion3 = bytData(0) And 3
            Return String.Format("{0}.{1}.{2}", strVersion1, strVersion2, strVersion3)


        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Each part of the version is a separate one-byte read, at &amp;H40, &amp;H41 and &amp;H42,
    ''' and is shown as a decimal number.
    ''' </summary>
    Private Function GetSubMVersion() As String
        Dim bytCmdBuf(1) As Byte
        Dim bytData() As Byte = Nothing
        Dim intSize As Integer
        Dim strVersion1 As String
        Dim strVersion2 As String
        Dim strVersion3 As String

        Try
            bytCmdBuf(0) = clsCommand.COM_REGISTER
            ' The three reads run one after another. A failure at any of them throws, and the
            ' parts already read are discarded.
            bytCmdBuf(1) = &H40
            intSize = 1
            If m_Command.SendCommandAndCheckSize(bytCmdBuf, bytData, intSize, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            strVersion1 = CStr(bytData(0))

            ' Only the address byte changes; bytCmdBuf(0) stays COM_REGISTER, and bytData is
            ' filled again by the next call.
            bytCmdBuf(1) = &H41
            intSize = 1
            If m_Command.SendCommandAndCheckSize(bytCmdBuf, bytData, intSize, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            strVersion2 = CStr(bytData(0))

            bytCmdBuf(1) = &H42
            intSize = 1
            If m_Command.SendCommandAndCheckSize(bytCmdBuf, bytData, intSize, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            strVersion3 = CStr(bytData(0))

            Return String.Format("{0}.{1}.{2}", strVersion1, strVersion2, strVersion3)

        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Measures every line twice, first unlit and then lit, with the same scan line for all lit
    ''' reads. The three drive registers are saved first, overwritten with the measuring values, and
    ''' written back after the loop or when any later step throws, provided the save itself
    ''' succeeded.
    ''' </summary>
    Private Sub MeasPdTh(ByVal chgPdthData As clsPdThData)
        Dim i As Integer
        Dim intLoopNum As Integer
        ' Holds the Integer array from GetDcValueForSave. It stays Nothing if the save fails, and
        ' the Catch then restores nothing.
        Dim bytScanLines As Array
        Dim curLine As Byte

        Try
            ' The bar starts at 0 for each measurement, even if a failed run left it part way.
            prbRead.Value = 0
            '全分割数
            If chgPdthData.RowSize = 28 Then intLoopNum = 7 Else intLoopNum = 6
            'Dc駆動制御用レジスタ退避
            bytScanLines = GetDcValueForSave()

            'Dc駆動制御用レジスタの駆動値を書き込む
            SetDcValueForMeasure()
            ' The low two bits of register 111 are read before bit &H80 of register &H08 is
            ' changed, and only the scan-on pass gets this line value. The scan-off pass always
            ' passes 0.
            curLine = CByte(clsRegister.Value(clsRegister.Addr_LED_SCAN_WAIT) And 3)
            ' Clearing bit &H80 of register &H08 is the scan-on state, as the ScanOFF/ScanON pair
            ' in MeasScanOff shows. Both passes of the loop run with this bit cleared.
            clsRegister.BitOff(clsRegister.Addr_OpenDetectColor, &H80)

            ' Pass i covers rows 4*i to 4*i+3 of every mode. With 28 rows the last pass, i = 6,
            ' fills rows 24 to 27.
            For i = 0 To intLoopNum - 1
                'ScanOff測定
                MeasLine(chgPdthData, False, i, 0, False)
                ' The progress runs in 2n-1 steps. With 7 passes the last step is 13/13, which is
                ' the maximum. The Double result is rounded when it is stored in Value.
                prbRead.Value = prbRead.Maximum * (i * 2) / (intLoopNum * 2 - 1)

                'ScanOn測定
                MeasLine(chgPdthData, True, i, curLine, False)
                ' With 6 passes the denominator is 11, so after the lit read of pass 0 the bar
                ' shows 1/11 of Maximum. With a Maximum of 100 that is 9.09, stored as 9.
                prbRead.Value = prbRead.Maximum * (i * 2 + 1) / (intLoopNum * 2 - 1)
            Next i

            'Dc駆動制御用レジスタを戻す
            SetDcValue(bytScanLines)

            ' The scan-on menu is selected before btnMeas_Click calls RefreshDisplay, so the new
            ' data is first shown at menu entry 0.
            SetScanMode(eScanMode.ScanOn)
            prbRead.Value = 0

        Catch ex As Exception
            ' A failed measurement still gives the saved drive values back.
            If bytScanLines IsNot Nothing Then SetDcValue(bytScanLines)
            ' A plain Throw keeps the original stack trace for btnMeas_Click.
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Measures every line once in scan-off mode, with bit &amp;H80 of Addr_OpenDetectColor set for
    ''' the whole loop and cleared again on both the normal and the failing path. Unlike MeasPdTh,
    ''' it neither saves nor changes the drive registers.
    ''' </summary>
    Private Sub MeasScanOff(ByVal chgPdthData As clsPdThData)
        Dim i As Integer
        Dim intLoopNum As Integer

        Try
            prbRead.Value = 0

            'ScanOFF
            clsRegister.BitOn(clsRegister.Addr_OpenDetectColor, &H80)

            '全分割数
            If chgPdthData.RowSize = 28 Then intLoopNum = 7 Else intLoopNum = 6

            ' Each pass reads rows 4*i to 4*i+3 into the ScanOff modes and ThOff. No lit or unlit
            ' read follows, so the Red, Green and Blue On and Off modes of this object stay
            ' unfilled.
            For i = 0 To intLoopNum - 1
                'ScanOff測定
                MeasLine(chgPdthData, False, i, 0, True)
                prbRead.Value = prbRead.Maximum * (i * 2) / (intLoopNum * 2 - 1)
            Next i

            'ScanON
            clsRegister.BitOff(clsRegister.Addr_OpenDetectColor, &H80)

            ' Switches the display to the scan-off menu before btnMeas_Click's RefreshDisplay, and
            ' keeps cmbScanMode on ScanOff.
            SetScanMode(eScanMode.ScanOff)
            prbRead.Value = 0

        Catch ex As Exception
            ' Clearing the bit here puts the device back into the scan-on state before the
            ' exception leaves, just as the normal path does after the loop.
            clsRegister.BitOff(clsRegister.Addr_OpenDetectColor, &H80)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Reads the four rows of one line: the R, G and B photodetector values and the thermistor
    ''' values, each as 4 x ColSize bytes row by row. A lit pass fills the On modes and ThOn, an
    ''' unlit one the Off modes and ThOff, and the scan-off pass the ScanOff modes and ThOff.
    ''' </summary>
    Private Sub MeasLine(ByVal data As clsPdThData, ByVal lit As Boolean, ByVal line As Integer, ByVal scanLine As Byte, ByVal scanOff As Boolean)
        ' The modes are chosen from the two flags. scanOff is checked before lit, so a call with
        ' both True would still fill the ScanOff modes and ThOff.
        Dim pdModes() As clsPdThData.eDataMode
        ' ThOff is the default, and only the lit branch switches to ThOn. Both the unlit pass and
        ' the scan-off pass therefore write ThOff.
        Dim thMode As clsPdThData.eDataMode = clsPdThData.eDataMode.ThOff
        If scanOff Then
            pdModes = {clsPdThData.eDataMode.RedScanOff, clsPdThData.eDataMode.GreenScanOff, clsPdThData.eDataMode.BlueScanOff}
        ElseIf lit Then
            pdModes = {clsPdThData.eDataMode.RedOn, clsPdThData.eDataMode.GreenOn, clsPdThData.eDataMode.BlueOn}
            thMode = clsPdThData.eDataMode.ThOn
        Else
            pdModes = {clsPdThData.eDataMode.RedOff, clsPdThData.eDataMode.GreenOff, clsPdThData.eDataMode.BlueOff}
        End If

        For color As Integer = 0 To 2
            ' The command bytes are the command code, the colour index 0 to 2 matching Red, Green
            ' and Blue in pdModes, the line number, the lit flag 1 or 0, the scan line and
            ' ColSize. The Integer values are narrowed to Byte implicitly, which throws an
            ' OverflowException for anything above 255.
            MeasLineData(data, pdModes(color), line, New Byte() {clsCommand.COM_PDFB_GET_LINE, color, line, If(lit, 1, 0), scanLine, data.ColSize})
        Next
        ' The Th command has no colour or scan-line byte: only the line, the lit flag and ColSize
        ' follow the command code.
        MeasLineData(data, thMode, line, New Byte() {clsCommand.COM_PDFB_GET_TH, line, If(lit, 1, 0), data.ColSize})
    End Sub

    Private Sub MeasLineData(ByVal data As clsPdThData, ByVal mode As clsPdThData.eDataMode, ByVal line As Integer, ByVal sendData() As Byte)
        Dim recvData() As Byte = Nothing
        If m_Command.SendCommandAndCheckSize(sendData, recvData, 4 * data.ColSize, 200, 3) = False Then
            Throw New Exception("通信エラーが発生しました")
        End If
        For row As Integer = 0 To 3
            For col As Integer = 0 To data.ColSize - 1
                ' The reply is row-major: each block of ColSize bytes is one row, and row r of
                ' line l goes to grid row l*4+r.
                data.ReadData(mode).PdThValue(col, line * 4 + row) = recvData(row * data.ColSize + col)
            Next
        Next
        ' Exist is set only after all four rows are copied. If a later read throws, btnMeas_Click
        ' drops the whole object, so partly filled data never becomes m_PdThData.
        data.ReadData(mode).Exist = True
    End Sub

    ''' <summary>
    ''' The three values of registers &amp;H28 to &amp;H2A are kept here so that SetDcValue can
    ''' write them back after the loop.
    ''' </summary>
    Private Function GetDcValueForSave() As Array
        ' Integer array of three, where index 0, 1 and 2 holds the register at Addr_DC_R plus that
        ' offset.
        Dim ScanLines(2) As Integer
        Dim ch As Integer

        Try
            For ch = 0 To 2
                ScanLines(ch) = clsRegister.Value(CByte(clsRegister.Addr_DC_R + ch))
            Next

            ' Returned as Array; MeasPdTh keeps it in bytScanLines and hands it to SetDcValue
            ' afterwards.
            Return ScanLines

        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Registers &amp;H6C to &amp;H6E are copied into &amp;H28 to &amp;H2A for the measurement.
    ''' </summary>
    Private Sub SetDcValueForMeasure()
        ' Byte array of three. Index i is taken from Addr_DC_R_PD + i and later written to
        ' Addr_DC_R + i by SetDcValue.
        Dim RegValue(2) As Byte
        Dim i As Integer

        For i = 0 To 2
            RegValue(i) = clsRegister.Value(CByte(clsRegister.Addr_DC_R_PD + i))
        Next
        SetDcValue(RegValue)
    End Sub

    ''' <summary>
    ''' The Array parameter accepts both the Integer array from GetDcValueForSave and the Byte array
    ''' from SetDcValueForMeasure, and each element is converted implicitly when written. The array
    ''' needs at least three elements.
    ''' </summary>
    Private Sub SetDcValue(ByVal DcValue As Array)
        Dim i As Integer

        Try
            For i = 0 To 2
                ' Register addresses are computed as Addr_DC_R + i and narrowed with CByte, so the
                ' three values go to three consecutive addresses.
                clsRegister.Value(CByte(clsRegister.Addr_DC_R + i)) = DcValue(i)
            Next
            ' These two writes come only after all three values are in place. The measuring path
            ' and the restoring path both go through this same order.
            clsRegister.BitOn(clsRegister.Addr_DCValueSelect, 2)
            clsRegister.Value(clsRegister.Addr_WBUpdateEnable) = 1

        Catch ex As Exception
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Switches the display-mode menu between the scan-on and scan-off lists and mirrors the mode
    ''' in cmbScanMode. It does not repaint the grid; the callers that have data call RefreshDisplay
    ''' afterwards.
    ''' </summary>
    Private Sub SetScanMode(ByVal ScanMode As eScanMode)
        m_ViewScanMode = ScanMode
        ' Value is reset to 0 before Maximum is changed, because the new menu may be shorter than
        ' the old one. This also keeps the label on entry 0.
        scbDisplayMode.Value = 0
        lblDisplayMode.Text = m_DisplayModeArray(m_DisplayModeMenu(m_ViewScanMode)(0))
        ' For example, a menu of 11 entries gives a Maximum of 10, so Value can be set to indices
        ' 0 to 10 of that menu.
        scbDisplayMode.Maximum = m_DisplayModeMenu(ScanMode).Length - 1
        ' Both branches amount to setting SelectedIndex to the numeric value of ScanMode: 0 for
        ' ScanOn and 1 for ScanOff.
        If ScanMode = eScanMode.ScanOn Then
            cmbScanMode.SelectedIndex = eScanMode.ScanOn
        Else
            cmbScanMode.SelectedIndex = eScanMode.ScanOff
        End If
    End Sub

    ''' <summary>
    ''' Switches the controls that open the settings dialog, start a measurement, start a load or
    ''' change the scan mode; btnSetLimit and scbDisplayMode are not touched.
    ''' </summary>
    Private Sub SetControlsEnable(ByVal enable As Boolean)
        btnMeas.Enabled = enable
        btnLoadData.Enabled = enable
        btnSetting.Enabled = enable
        cmbScanMode.Enabled = enable
    End Sub

End Class
