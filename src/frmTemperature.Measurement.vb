Partial Public Class frmTemperature
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses on the event methods below can attach to these
    ''' controls. btnMeas takes a single manual measurement, and chkAutoMeas switches the timed
    ''' series on and off.
    ''' </summary>
    Friend WithEvents btnMeas As System.Windows.Forms.Button
    ''' <summary>
    ''' timMeas paces every reading after the first in auto mode. Its Interval is set from nudSpan
    ''' each time auto mode starts, and it is disabled again when auto mode stops.
    ''' </summary>
    Friend WithEvents timMeas As System.Windows.Forms.Timer
    Friend WithEvents chkAutoMeas As System.Windows.Forms.CheckBox
    Friend WithEvents lblAverage As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents lblDiff As System.Windows.Forms.Label
    ''' <summary>
    ''' The grid that shows one measurement. The code here sizes it with SetCellCount, empties it
    ''' with ClearData, fills it with SetMeasureData, and reads AllCellWidth and AllCellHeight to
    ''' size the form around it.
    ''' </summary>
    Friend WithEvents dgvTh As clsTempGrid
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows the elapsed whole minutes of an auto run. It is reset to 0 when auto mode starts and
    ''' rewritten on every timDisp tick.
    ''' </summary>
    Friend WithEvents lblMinits As System.Windows.Forms.Label
    ''' <summary>
    ''' nudSpan gives the minutes between readings and nudMeasCount the total number of readings in
    ''' an auto run, the first reading included. Both are locked while auto mode runs and unlocked
    ''' when it stops.
    ''' </summary>
    Friend WithEvents nudSpan As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMeasCount As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' timDisp only refreshes lblMinits. It runs from just after the first auto reading until auto
    ''' mode stops.
    ''' </summary>
    Friend WithEvents timDisp As System.Windows.Forms.Timer
    Friend WithEvents btnSetting As System.Windows.Forms.Button
    ''' <summary>
    ''' While checked, each reading is added to m_TempData and written to a log file. Auto mode
    ''' checks it on start, and the stop branch leaves it as it is.
    ''' </summary>
    Friend WithEvents chkOutLog As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' TemperatureFromTh turns raw values at or above nudOpenLimit, or at or below nudShortLimit,
    ''' into clsTempData error markers instead of temperatures. The Load handler starts them at 240
    ''' and SHORT_ERROR_TH_MAX.
    ''' </summary>
    Friend WithEvents nudOpenLimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudShortLimit As System.Windows.Forms.NumericUpDown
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
    Friend WithEvents btnTempColor As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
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
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents slbMessage As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn149 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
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

#Region "定数定義"
    ''' <summary>
    ''' Used as the starting value of nudShortLimit when the form loads.
    ''' </summary>
    Private Const SHORT_ERROR_TH_MAX As Integer = 15        'SHORT判定閾値の最大値
    ''' <summary>
    ''' Grid layout handed to every new clsTempData through CreateTempData: 24 columns by 12 rows,
    ''' so SetCellCount receives 24 and 12, giving 288 cells.
    ''' </summary>
    Private Const COLUMN_SIZE As Integer = 24
    Private Const ROW_SIZE As Integer = 12
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' Holds the readings of the current series. DoFirstMeas replaces it with a new instance and
    ''' DoSecondMeas adds to it. It stays Nothing until CreateTempData first succeeds, and both
    ''' timer ticks read it, so neither timer may run before that.
    ''' </summary>
    Private m_TempData As clsTempData
    ''' <summary>
    ''' Path of the log file of the current series. Only DoFirstMeas sets it, and only when logging
    ''' is on; every later DoSecondMeas appends to the same path.
    ''' </summary>
    Private m_LogFilePathName As String
#End Region


#Region "画面イベント"
#Region "基本イベント"
#Region "[計測]"
    ''' <summary>
    ''' Takes one reading through DoFirstMeas, so each click starts a new data set and, with logging
    ''' on, a new log file. Any failure, including a device communication error or a missing log
    ''' folder, is shown in a message box instead of leaving the handler.
    ''' </summary>
    Private Sub btnMeas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMeas.Click

        ' Both buttons stay disabled while measuring so a second click cannot start an overlapping
        ' measurement; they are re-enabled even when the measurement fails.
        btnMeas.Enabled = False
        chkAutoMeas.Enabled = False
        Try
            DoFirstMeas()
        Catch ex As Exception
            ' The box shows the exception's own message, such as the communication-error or
            ' missing-folder text thrown further down in this class.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try
        chkAutoMeas.Enabled = True
        btnMeas.Enabled = True

    End Sub

    ''' <summary>
    ''' Starts or stops auto mode. Start locks the setting controls, starts timMeas, takes the first
    ''' reading and then starts timDisp; stop undoes each of these. Every failure during start ends
    ''' in the stop branch through the Catch.
    ''' </summary>
    Private Sub chkAutoMeas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoMeas.CheckedChanged
        ' Setting Checked from code below raises this event again; the nested call runs the stop
        ' branch before this call finishes.
        chkAutoMeas.Enabled = False

        ' Checked is read after the change, so True means the box has just been ticked and a new
        ' run must begin.
        If chkAutoMeas.Checked = True Then
            Try
                ' Logging is forced on because readings are only added to m_TempData when logging,
                ' and timMeas_Tick stops on that count.
                chkOutLog.Checked = True
                ' The manual button and the settings dialog are locked so neither a new data set
                ' nor changed settings can come in while the run is in progress.
                btnMeas.Enabled = False
                btnSetting.Enabled = False
                ' nudMeasCount is compared on every timMeas tick, so locking it keeps the target
                ' count fixed for the run. nudSpan has already been copied into timMeas.Interval
                ' below, so later edits would have no effect anyway.
                nudSpan.Enabled = False
                nudMeasCount.Enabled = False
                ' lblMinits.Text is given a number here, and the assignment turns it into the text
                ' "0" before the first timDisp tick.
                lblMinits.Text = 0
                ' Minutes to milliseconds, e.g. 5 minutes gives 300000.
                timMeas.Interval = nudSpan.Value * (60 * 1000)
                ' The timer is started before the first reading, so the span to the second reading
                ' is counted from this point rather than from the end of the first reading.
                timMeas.Enabled = True
                ' The status label turns red and shows the logging text until the stop branch
                ' resets it.
                DispStatus(True)
                ' The timer's first tick comes one full interval later, so the first reading is
                ' taken here at once.
                DoFirstMeas()
                ' Started only after DoFirstMeas has put the new m_TempData in place, because
                ' timDisp_Tick reads its StartDateTime. If DoFirstMeas throws, this line is
                ' skipped and the Catch stops auto mode.
                timDisp.Enabled = True

                ' With a count of 1 the first reading is the only one, so auto mode stops right
                ' away.
                If nudMeasCount.Value = 1 Then
                    chkAutoMeas.Checked = False
                End If
            Catch ex As Exception
                ' The message appears before the stop, so the setting controls stay locked until
                ' the box is closed.
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
                ' Unchecking runs the stop branch, which restores the controls and stops both
                ' timers.
                chkAutoMeas.Checked = False
            End Try
        Else
            ' Stop branch. It is reached when the user unchecks the box, from the count check in
            ' timMeas_Tick, with a count of 1, and from the Catch above. Both timers stop and the
            ' controls locked on start are unlocked, while chkOutLog stays checked.
            timDisp.Enabled = False
            btnMeas.Enabled = True
            btnSetting.Enabled = True
            nudSpan.Enabled = True
            nudMeasCount.Enabled = True
            ' Tick handlers of a Windows Forms timer run on the same UI thread as this handler, so
            ' no timMeas tick can run between unlocking the controls and this line.
            timMeas.Enabled = False
            DispStatus(False)
        End If

        ' Runs after both branches, including after the nested stop call, so the check box is
        ' usable again once the outer handler finishes.
        chkAutoMeas.Enabled = True
    End Sub
#End Region

#Region "[温度色]"
    Private Sub btnTempColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTempColor.Click
        ' Opens the colour form without blocking, so it can stay open next to this form while
        ' measurements run.
        frmTemperatureColor.Show()
    End Sub
#End Region

#End Region

#Region "ツールバー"
    Private Sub btnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetting.Click
        ' Opens the settings modally. DoFirstMeas reads the log folder from this form through
        ' GetValue, so a change takes effect at the next first measurement.
        frmTemperatureSetting.ShowDialog()
    End Sub
#End Region

#Region "フォーム"
    ''' <summary>
    ''' Default thresholds for TemperatureFromTh: 15 or less counts as a short, 240 or more as an
    ''' open.
    ''' </summary>
    Private Sub frmTemperature_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Sizes the form to the grid as it stands before any measurement. DoFirstMeas resizes it
        ' again once it sets the cell count.
        ChangeWindowSize()

        ' The form opens showing the stopped status in blue.
        DispStatus(False)
        nudOpenLimit.Value = 240
        nudShortLimit.Value = SHORT_ERROR_TH_MAX
    End Sub
#End Region

#Region "タイマー"
    ''' <summary>
    ''' Takes each later reading of an auto run, then ends the run once enough readings are held. A
    ''' failed reading is only shown in a message box: the timer keeps running and the count check
    ''' below still runs.
    ''' </summary>
    Private Sub timMeas_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timMeas.Tick
        Try
            DoSecondMeas()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
        End Try

        ' MeasureDataQty includes the first reading, so a count of 3 stops after the first reading
        ' and two ticks.
        If nudMeasCount.Value <= m_TempData.MeasureDataQty Then
            ' Unchecking runs the stop branch of chkAutoMeas_CheckedChanged, which disables
            ' timMeas, so this tick is the last one of the run.
            chkAutoMeas.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Refreshes the elapsed-minute display from the start time of the current data set.
    ''' </summary>
    Private Sub timDisp_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timDisp.Tick
        Dim TimeSpan As TimeSpan
        ' Current time minus StartDateTime. The line below drops the seconds, so 4 minutes 59
        ' seconds still shows 4.
        TimeSpan = Now - m_TempData.StartDateTime
        ' Total elapsed minutes, e.g. 1 day 2 hours 5 minutes gives (1 * 24 + 2) * 60 + 5 = 1565.
        lblMinits.Text = ((TimeSpan.Days * 24 + TimeSpan.Hours) * 60) + TimeSpan.Minutes
    End Sub
#End Region

#End Region

#Region "関数"
#Region "私用関数"
    ''' <summary>
    ''' The short test comes first, so if the two limits overlap a value is reported as a short.
    ''' </summary>
    Private Function TemperatureFromTh(ByVal th As Integer) As Double
        ' Turns a raw value into a temperature or into one of the two clsTempData error markers.
        ' With the Load defaults, 15 gives SHORT_ERROR, 16 and 239 are converted, and 240 gives
        ' OPEN_ERROR. The limits are read from the controls on every call, so an edit applies to
        ' the next value converted.
        Select Case th
            ' Each Case Is test compares the Integer argument with the Decimal value of the
            ' control.
            Case Is <= nudShortLimit.Value  'ショート
                Return clsTempData.SHORT_ERROR
            Case Is >= nudOpenLimit.Value   'オープン
                Return clsTempData.OPEN_ERROR
            Case Else
                ' Only values strictly between the two limits reach m_TemperatureTh for
                ' conversion.
                Return m_TemperatureTh.TemperatureFromTh(th)
        End Select
    End Function

    ''' <summary>
    ''' Copies the summary figures of one measurement into the four labels. Each is shown with one
    ''' decimal place, so 23.46 shows as "23.5".
    ''' </summary>
    Private Sub DispMinMax(ByVal MeasureData As clsTempData.clsMeasureData)
        With MeasureData
            ' Average, Min, Max and Dif come ready-made from the measurement object; this method
            ' only formats them.
            lblAverage.Text = Format(.Average, "F1")
            lblMin.Text = Format(.Min, "F1")
            lblMax.Text = Format(.Max, "F1")
            lblDiff.Text = Format(.Dif, "F1")
        End With
    End Sub


    ''' <summary>
    ''' A reading taken at 13:05:09 gives a name ending in "_130509.txt", with the two-digit year,
    ''' month and day before the underscore.
    ''' </summary>
    Private Function MakeLogFileName(ByVal dateTime As Date) As String
        ' Names have one-second resolution; two logs started in the same second get the same name.
        Return String.Format("TempDet_{0:yyMMdd_HHmmss}.txt", dateTime)
    End Function
#End Region

#Region "作業別関数"
#Region "初回計測"
    ''' <summary>
    ''' Starts a new data set. It builds m_TempData with the device version data, resizes the grid
    ''' and form, takes and shows one reading, and, when logging, creates the log file with that
    ''' reading. Both the manual button and the start of auto mode use it.
    ''' </summary>
    Private Sub DoFirstMeas()
        Try
            ' Each first measurement starts a new data set, discarding earlier readings and the
            ' start time shown in lblMinits.
            m_TempData = CType(CreateTempData(), clsTempData)

            ' Column count first, then row count, both taken from the new data set.
            dgvTh.SetCellCount(m_TempData.ColSize, m_TempData.RowSize)
            ' Must follow SetCellCount so the window size matches the new grid.
            ChangeWindowSize()

            ' From here on, every failure goes up to the caller's message box.
            Dim measureData As clsTempData.clsMeasureData = DoMeasJob()
            If chkOutLog.Checked Then
                ' The folder comes from the settings form. An empty value falls back to the
                ' current user's Desktop folder.
                Dim logFolder As String = frmTemperatureSetting.GetValue(frmTemperatureSetting.eKeys.LogFolder)
                If logFolder = "" Then
                    logFolder = My.Computer.FileSystem.SpecialDirectories.Desktop
                End If

                ' Checked after the reading is shown, so a missing folder leaves the reading on
                ' screen but not recorded.
                If IO.Directory.Exists(logFolder) = False Then
                    ' The message carries the folder path that was tried, so the user can see
                    ' which setting to correct.
                    Throw New Exception("フォルダが存在しません:" & logFolder)
                End If

                ' Kept for DoSecondMeas, which appends to this same file.
                m_LogFilePathName = logFolder & "\" & MakeLogFileName(measureData.DateTime)
                ' The reading is added to the new data set before WriteLogFile is called with the
                ' new path. Later readings go through AppendLogFile with the same path instead.
                m_TempData.AddMeasureData(measureData)
                m_TempData.WriteLogFile(m_LogFilePathName)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region

#Region "２回目以降計測"
    ''' <summary>
    ''' Takes a later reading of the current series. It keeps the data set, grid size and log path
    ''' that DoFirstMeas set up, so DoFirstMeas must have run before it.
    ''' </summary>
    Private Sub DoSecondMeas()
        Try
            ' The reading appears on the grid and labels even when logging is off.
            Dim measuerData As clsTempData.clsMeasureData = DoMeasJob()
            If chkOutLog.Checked Then
                ' Added before the append so the count that timMeas_Tick compares already includes
                ' this reading.
                m_TempData.AddMeasureData(measuerData)
                ' Relies on m_LogFilePathName from DoFirstMeas; readings are only counted when
                ' logging is on.
                m_TempData.AppendLogFile(m_LogFilePathName)
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub
#End Region
#End Region

#Region "計測作業関数"
    ''' <summary>
    ''' Builds a new data set: it sets the 24 by 12 grid size and stores the two version strings
    ''' read from the device. It returns an Object that DoFirstMeas casts back. A communication
    ''' failure in either read throws, so no data set is returned.
    ''' </summary>
    Private Function CreateTempData() As Object
        Try
            Dim tempData As New clsTempData
            tempData.ColSize = COLUMN_SIZE
            tempData.RowSize = ROW_SIZE

            ' The two version reads send four device requests in all, one here and three in
            ' GetSubMVersion, before any measurement is taken.
            tempData.FpgaVersion = GetFpgaVersion()

            tempData.SubMVersion = GetSubMVersion()
            Return tempData
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads one byte with the same request form as the version reads and keeps only its low two
    ''' bits.
    ''' </summary>
    Private Function GetAreaNum() As Byte
        Try
            ' Two-byte request: the command code followed by a second byte. The other reads in
            ' this class use the same command code and differ only in that second byte.
            Dim sendData(1) As Byte
            Dim recvData As Byte()

            sendData(0) = clsCommand.COM_REGISTER
            sendData(1) = &H0

            ' A False result becomes an exception with a communication-error message. recvData is
            ' read only after a successful call.
            If m_Command.SendCommandAndCheckSize(sendData, recvData, 1, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If

            ' Only the low two bits are used, so the result is 0 to 3.
            Return recvData(0) And &H3
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Reads one byte and formats it as a three-part version string of decimal numbers.
    ''' </summary>
    Private Function GetFpgaVersion() As String
        Try
            Dim sendData(1) As Byte
            Dim recvData As Byte()
            sendData(0) = clsCommand.COM_REGISTER
            sendData(1) = &H3F

            If m_Command.SendCommandAndCheckSize(sendData, recvData, 1, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            ' Bits 7-6, 5-2 and 1-0 form the three parts, e.g. &HB5 gives "2.13.1".
            Dim upper As String = (recvData(0) \ (2 ^ 6)) And &H3
            Dim medium As String = (recvData(0) \ (2 ^ 2)) And &HF
            Dim lower As String = (recvData(0)) And &H3
            ' The parts are joined with dots in the order upper, medium, lower.
            Return String.Format("{0}.{1}.{2}", upper, medium, lower)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Each version part is read by its own request; any failed request aborts the whole read.
    ''' </summary>
    Private Function GetSubMVersion() As String
        Try
            Dim sendData(1) As Byte
            Dim recvData As Byte()

            sendData(0) = clsCommand.COM_REGISTER
            sendData(1) = &H40

            If m_Command.SendCommandAndCheckSize(sendData, recvData, 1, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            Dim upper As String = recvData(0)

            ' Only the second byte changes between requests; the command code in sendData(0) is
            ' reused. recvData is overwritten by each call, so each part is copied into its string
            ' before the next request.
            sendData(1) = &H41

            If m_Command.SendCommandAndCheckSize(sendData, recvData, 1, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If

            Dim medium As String = recvData(0)

            sendData(1) = &H42

            If m_Command.SendCommandAndCheckSize(sendData, recvData, 1, 200, 3) = False Then
                Throw New Exception("通信エラーが発生しました")
            End If
            Dim lower As String = recvData(0)

            Return String.Format("{0}.{1}.{2}", upper, medium, lower)
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Takes one measurement and shows it. It clears the grid, gets the measurement from
    ''' MeasThAndSetGrid, fills the grid and the summary labels, and returns the measurement so the
    ''' caller can add it to the data set and log it.
    ''' </summary>
    Private Function DoMeasJob() As clsTempData.clsMeasureData
        Try
            ' Cleared first so a failed measurement leaves an empty grid rather than the previous
            ' values.
            dgvTh.ClearData()
            Dim measureData As clsTempData.clsMeasureData = MeasThAndSetGrid()
            dgvTh.SetMeasureData(measureData)
            ' The labels are updated only after the grid is filled, so on a failure both keep
            ' showing the cleared or previous state rather than half of a new reading.
            DispMinMax(measureData)
            Return measureData
        Catch ex As Exception
            Throw ex
        End Try
    End Function
#End Region

#Region "ユーザインターフェース関数"
    ''' <summary>
    ''' Fits the form around the grid's total cell size. Load calls it, and so does every new data
    ''' set after SetCellCount.
    ''' </summary>
    Private Sub ChangeWindowSize()
        ' A grid 600 px wide and 300 px high gives a form 615 px wide and 462 px high.
        Me.Width = dgvTh.AllCellWidth + 15
        ' The form is 162 px taller than the grid.
        Me.Height = dgvTh.AllCellHeight + 9 * 18
    End Sub

    ''' <summary>
    ''' Shows whether auto mode is running: red text while readings are logged, blue when stopped.
    ''' It is called on load, when auto mode starts and when it stops.
    ''' </summary>
    Private Sub DispStatus(ByVal IsAutoMode As Boolean)
        If IsAutoMode Then
            lblStatus.ForeColor = Color.Red
            lblStatus.Text = "Log取得中"
        Else
            lblStatus.ForeColor = Color.Blue
            lblStatus.Text = "Log取得停止"
        End If
    End Sub
#End Region
#End Region

End Class
