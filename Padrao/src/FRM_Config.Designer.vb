<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FRM_Config
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TOOL_Salva = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.BTN_Calibracao = New System.Windows.Forms.Button()
        Me.CHBOX_0 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_1 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_2 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_3 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_4 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_5 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_6 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_7 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_8 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_9 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_10 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_11 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_12 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_13 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_14 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_15 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_16 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_17 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_18 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_19 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_20 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_21 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_22 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_23 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_24 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_25 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_26 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_27 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_28 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_29 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_30 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_31 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_32 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_33 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_34 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_35 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_36 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_37 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_38 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_39 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_40 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_41 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_42 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_43 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_44 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_45 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_46 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_47 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_48 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_49 = New System.Windows.Forms.CheckBox()
        Me.CHBOX_50 = New System.Windows.Forms.CheckBox()
        Me.LBL_V_0 = New System.Windows.Forms.Label()
        Me.TXT_V_0 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_0 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_1 = New System.Windows.Forms.Label()
        Me.TXT_V_1 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_1 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_2 = New System.Windows.Forms.Label()
        Me.TXT_V_2 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_2 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_3 = New System.Windows.Forms.Label()
        Me.TXT_V_3 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_3 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_4 = New System.Windows.Forms.Label()
        Me.TXT_V_4 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_4 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_5 = New System.Windows.Forms.Label()
        Me.TXT_V_5 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_5 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_6 = New System.Windows.Forms.Label()
        Me.TXT_V_6 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_6 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_7 = New System.Windows.Forms.Label()
        Me.TXT_V_7 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_7 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_8 = New System.Windows.Forms.Label()
        Me.TXT_V_8 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_8 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_9 = New System.Windows.Forms.Label()
        Me.TXT_V_9 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_9 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_10 = New System.Windows.Forms.Label()
        Me.TXT_V_10 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_10 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_11 = New System.Windows.Forms.Label()
        Me.TXT_V_11 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_11 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_12 = New System.Windows.Forms.Label()
        Me.TXT_V_12 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_12 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_13 = New System.Windows.Forms.Label()
        Me.TXT_V_13 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_13 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_14 = New System.Windows.Forms.Label()
        Me.TXT_V_14 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_14 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_15 = New System.Windows.Forms.Label()
        Me.TXT_V_15 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_15 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_16 = New System.Windows.Forms.Label()
        Me.TXT_V_16 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_16 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_17 = New System.Windows.Forms.Label()
        Me.TXT_V_17 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_17 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_18 = New System.Windows.Forms.Label()
        Me.TXT_V_18 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_18 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_19 = New System.Windows.Forms.Label()
        Me.TXT_V_19 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_19 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_20 = New System.Windows.Forms.Label()
        Me.TXT_V_20 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_20 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_21 = New System.Windows.Forms.Label()
        Me.TXT_V_21 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_21 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_22 = New System.Windows.Forms.Label()
        Me.TXT_V_22 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_22 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_23 = New System.Windows.Forms.Label()
        Me.TXT_V_23 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_23 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_24 = New System.Windows.Forms.Label()
        Me.TXT_V_24 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_24 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_25 = New System.Windows.Forms.Label()
        Me.TXT_V_25 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_25 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_26 = New System.Windows.Forms.Label()
        Me.TXT_V_26 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_26 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_27 = New System.Windows.Forms.Label()
        Me.TXT_V_27 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_27 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_28 = New System.Windows.Forms.Label()
        Me.TXT_V_28 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_28 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_29 = New System.Windows.Forms.Label()
        Me.TXT_V_29 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_29 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_30 = New System.Windows.Forms.Label()
        Me.TXT_V_30 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_30 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_31 = New System.Windows.Forms.Label()
        Me.TXT_V_31 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_31 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_32 = New System.Windows.Forms.Label()
        Me.TXT_V_32 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_32 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_33 = New System.Windows.Forms.Label()
        Me.TXT_V_33 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_33 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_34 = New System.Windows.Forms.Label()
        Me.TXT_V_34 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_34 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_35 = New System.Windows.Forms.Label()
        Me.TXT_V_35 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_35 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_36 = New System.Windows.Forms.Label()
        Me.TXT_V_36 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_36 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_37 = New System.Windows.Forms.Label()
        Me.TXT_V_37 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_37 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_38 = New System.Windows.Forms.Label()
        Me.TXT_V_38 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_38 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_39 = New System.Windows.Forms.Label()
        Me.TXT_V_39 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_39 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_40 = New System.Windows.Forms.Label()
        Me.TXT_V_40 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_40 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_41 = New System.Windows.Forms.Label()
        Me.TXT_V_41 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_41 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_42 = New System.Windows.Forms.Label()
        Me.TXT_V_42 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_42 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_43 = New System.Windows.Forms.Label()
        Me.TXT_V_43 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_43 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_44 = New System.Windows.Forms.Label()
        Me.TXT_V_44 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_44 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_45 = New System.Windows.Forms.Label()
        Me.TXT_V_45 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_45 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_46 = New System.Windows.Forms.Label()
        Me.TXT_V_46 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_46 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_47 = New System.Windows.Forms.Label()
        Me.TXT_V_47 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_47 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_48 = New System.Windows.Forms.Label()
        Me.TXT_V_48 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_48 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_49 = New System.Windows.Forms.Label()
        Me.TXT_V_49 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_49 = New System.Windows.Forms.ComboBox()
        Me.LBL_V_50 = New System.Windows.Forms.Label()
        Me.TXT_V_50 = New System.Windows.Forms.TextBox()
        Me.CMBBOX_50 = New System.Windows.Forms.ComboBox()
        Me.LBL_250 = New System.Windows.Forms.Label()
        Me.TXT_250 = New System.Windows.Forms.TextBox()
        Me.LBL_251 = New System.Windows.Forms.Label()
        Me.TXT_251 = New System.Windows.Forms.TextBox()
        Me.LBL_252 = New System.Windows.Forms.Label()
        Me.TXT_252 = New System.Windows.Forms.TextBox()
        Me.LBL_253 = New System.Windows.Forms.Label()
        Me.TXT_253 = New System.Windows.Forms.TextBox()
        Me.LBL_254 = New System.Windows.Forms.Label()
        Me.TXT_254 = New System.Windows.Forms.TextBox()
        Me.LBL_255 = New System.Windows.Forms.Label()
        Me.TXT_255 = New System.Windows.Forms.TextBox()
        Me.LBL_256 = New System.Windows.Forms.Label()
        Me.TXT_256 = New System.Windows.Forms.TextBox()
        Me.LBL_257 = New System.Windows.Forms.Label()
        Me.TXT_257 = New System.Windows.Forms.TextBox()
        Me.LBL_258 = New System.Windows.Forms.Label()
        Me.TXT_258 = New System.Windows.Forms.TextBox()
        Me.LBL_259 = New System.Windows.Forms.Label()
        Me.TXT_259 = New System.Windows.Forms.TextBox()
        Me.LBL_260 = New System.Windows.Forms.Label()
        Me.TXT_260 = New System.Windows.Forms.TextBox()
        Me.LBL_261 = New System.Windows.Forms.Label()
        Me.TXT_261 = New System.Windows.Forms.TextBox()
        Me.LBL_262 = New System.Windows.Forms.Label()
        Me.TXT_262 = New System.Windows.Forms.TextBox()
        Me.LBL_263 = New System.Windows.Forms.Label()
        Me.TXT_263 = New System.Windows.Forms.TextBox()
        Me.LBL_264 = New System.Windows.Forms.Label()
        Me.TXT_264 = New System.Windows.Forms.TextBox()
        Me.LBL_265 = New System.Windows.Forms.Label()
        Me.TXT_265 = New System.Windows.Forms.TextBox()
        Me.LBL_266 = New System.Windows.Forms.Label()
        Me.TXT_266 = New System.Windows.Forms.TextBox()
        Me.LBL_267 = New System.Windows.Forms.Label()
        Me.TXT_267 = New System.Windows.Forms.TextBox()
        Me.LBL_268 = New System.Windows.Forms.Label()
        Me.TXT_268 = New System.Windows.Forms.TextBox()
        Me.LBL_269 = New System.Windows.Forms.Label()
        Me.TXT_269 = New System.Windows.Forms.TextBox()
        Me.LBL_270 = New System.Windows.Forms.Label()
        Me.TXT_270 = New System.Windows.Forms.TextBox()
        Me.LBL_271 = New System.Windows.Forms.Label()
        Me.TXT_271 = New System.Windows.Forms.TextBox()
        Me.LBL_272 = New System.Windows.Forms.Label()
        Me.TXT_272 = New System.Windows.Forms.TextBox()
        Me.LBL_273 = New System.Windows.Forms.Label()
        Me.TXT_273 = New System.Windows.Forms.TextBox()
        Me.LBL_274 = New System.Windows.Forms.Label()
        Me.TXT_274 = New System.Windows.Forms.TextBox()
        Me.LBL_275 = New System.Windows.Forms.Label()
        Me.TXT_275 = New System.Windows.Forms.TextBox()
        Me.LBL_276 = New System.Windows.Forms.Label()
        Me.TXT_276 = New System.Windows.Forms.TextBox()
        Me.LBL_277 = New System.Windows.Forms.Label()
        Me.TXT_277 = New System.Windows.Forms.TextBox()
        Me.LBL_278 = New System.Windows.Forms.Label()
        Me.TXT_278 = New System.Windows.Forms.TextBox()
        Me.LBL_279 = New System.Windows.Forms.Label()
        Me.TXT_279 = New System.Windows.Forms.TextBox()
        Me.LBL_280 = New System.Windows.Forms.Label()
        Me.TXT_280 = New System.Windows.Forms.TextBox()
        Me.LBL_281 = New System.Windows.Forms.Label()
        Me.TXT_281 = New System.Windows.Forms.TextBox()
        Me.LBL_282 = New System.Windows.Forms.Label()
        Me.TXT_282 = New System.Windows.Forms.TextBox()
        Me.LBL_283 = New System.Windows.Forms.Label()
        Me.TXT_283 = New System.Windows.Forms.TextBox()
        Me.LBL_284 = New System.Windows.Forms.Label()
        Me.TXT_284 = New System.Windows.Forms.TextBox()
        Me.LBL_285 = New System.Windows.Forms.Label()
        Me.TXT_285 = New System.Windows.Forms.TextBox()
        Me.LBL_286 = New System.Windows.Forms.Label()
        Me.TXT_286 = New System.Windows.Forms.TextBox()
        Me.LBL_287 = New System.Windows.Forms.Label()
        Me.TXT_287 = New System.Windows.Forms.TextBox()
        Me.LBL_288 = New System.Windows.Forms.Label()
        Me.TXT_288 = New System.Windows.Forms.TextBox()
        Me.LBL_289 = New System.Windows.Forms.Label()
        Me.TXT_289 = New System.Windows.Forms.TextBox()
        Me.LBL_290 = New System.Windows.Forms.Label()
        Me.TXT_290 = New System.Windows.Forms.TextBox()
        Me.LBL_291 = New System.Windows.Forms.Label()
        Me.TXT_291 = New System.Windows.Forms.TextBox()
        Me.LBL_292 = New System.Windows.Forms.Label()
        Me.TXT_292 = New System.Windows.Forms.TextBox()
        Me.LBL_293 = New System.Windows.Forms.Label()
        Me.TXT_293 = New System.Windows.Forms.TextBox()
        Me.LBL_294 = New System.Windows.Forms.Label()
        Me.TXT_294 = New System.Windows.Forms.TextBox()
        Me.LBL_295 = New System.Windows.Forms.Label()
        Me.TXT_295 = New System.Windows.Forms.TextBox()
        Me.LBL_296 = New System.Windows.Forms.Label()
        Me.TXT_296 = New System.Windows.Forms.TextBox()
        Me.LBL_297 = New System.Windows.Forms.Label()
        Me.TXT_297 = New System.Windows.Forms.TextBox()
        Me.LBL_298 = New System.Windows.Forms.Label()
        Me.TXT_298 = New System.Windows.Forms.TextBox()
        Me.LBL_299 = New System.Windows.Forms.Label()
        Me.TXT_299 = New System.Windows.Forms.TextBox()
        Me.LBL_0 = New System.Windows.Forms.Label()
        Me.TXT_0 = New System.Windows.Forms.TextBox()
        Me.LBL_1 = New System.Windows.Forms.Label()
        Me.TXT_1 = New System.Windows.Forms.TextBox()
        Me.LBL_2 = New System.Windows.Forms.Label()
        Me.TXT_2 = New System.Windows.Forms.TextBox()
        Me.LBL_3 = New System.Windows.Forms.Label()
        Me.TXT_3 = New System.Windows.Forms.TextBox()
        Me.LBL_4 = New System.Windows.Forms.Label()
        Me.TXT_4 = New System.Windows.Forms.TextBox()
        Me.LBL_5 = New System.Windows.Forms.Label()
        Me.TXT_5 = New System.Windows.Forms.TextBox()
        Me.LBL_6 = New System.Windows.Forms.Label()
        Me.TXT_6 = New System.Windows.Forms.TextBox()
        Me.LBL_7 = New System.Windows.Forms.Label()
        Me.TXT_7 = New System.Windows.Forms.TextBox()
        Me.LBL_8 = New System.Windows.Forms.Label()
        Me.TXT_8 = New System.Windows.Forms.TextBox()
        Me.LBL_9 = New System.Windows.Forms.Label()
        Me.TXT_9 = New System.Windows.Forms.TextBox()
        Me.LBL_10 = New System.Windows.Forms.Label()
        Me.TXT_10 = New System.Windows.Forms.TextBox()
        Me.LBL_11 = New System.Windows.Forms.Label()
        Me.TXT_11 = New System.Windows.Forms.TextBox()
        Me.LBL_12 = New System.Windows.Forms.Label()
        Me.TXT_12 = New System.Windows.Forms.TextBox()
        Me.LBL_13 = New System.Windows.Forms.Label()
        Me.TXT_13 = New System.Windows.Forms.TextBox()
        Me.LBL_14 = New System.Windows.Forms.Label()
        Me.TXT_14 = New System.Windows.Forms.TextBox()
        Me.LBL_15 = New System.Windows.Forms.Label()
        Me.TXT_15 = New System.Windows.Forms.TextBox()
        Me.LBL_16 = New System.Windows.Forms.Label()
        Me.TXT_16 = New System.Windows.Forms.TextBox()
        Me.LBL_17 = New System.Windows.Forms.Label()
        Me.TXT_17 = New System.Windows.Forms.TextBox()
        Me.LBL_18 = New System.Windows.Forms.Label()
        Me.TXT_18 = New System.Windows.Forms.TextBox()
        Me.LBL_19 = New System.Windows.Forms.Label()
        Me.TXT_19 = New System.Windows.Forms.TextBox()
        Me.LBL_20 = New System.Windows.Forms.Label()
        Me.TXT_20 = New System.Windows.Forms.TextBox()
        Me.LBL_21 = New System.Windows.Forms.Label()
        Me.TXT_21 = New System.Windows.Forms.TextBox()
        Me.LBL_22 = New System.Windows.Forms.Label()
        Me.TXT_22 = New System.Windows.Forms.TextBox()
        Me.LBL_23 = New System.Windows.Forms.Label()
        Me.TXT_23 = New System.Windows.Forms.TextBox()
        Me.LBL_24 = New System.Windows.Forms.Label()
        Me.TXT_24 = New System.Windows.Forms.TextBox()
        Me.LBL_25 = New System.Windows.Forms.Label()
        Me.TXT_25 = New System.Windows.Forms.TextBox()
        Me.LBL_26 = New System.Windows.Forms.Label()
        Me.TXT_26 = New System.Windows.Forms.TextBox()
        Me.LBL_27 = New System.Windows.Forms.Label()
        Me.TXT_27 = New System.Windows.Forms.TextBox()
        Me.LBL_28 = New System.Windows.Forms.Label()
        Me.TXT_28 = New System.Windows.Forms.TextBox()
        Me.LBL_29 = New System.Windows.Forms.Label()
        Me.TXT_29 = New System.Windows.Forms.TextBox()
        Me.LBL_30 = New System.Windows.Forms.Label()
        Me.TXT_30 = New System.Windows.Forms.TextBox()
        Me.LBL_31 = New System.Windows.Forms.Label()
        Me.TXT_31 = New System.Windows.Forms.TextBox()
        Me.LBL_32 = New System.Windows.Forms.Label()
        Me.TXT_32 = New System.Windows.Forms.TextBox()
        Me.LBL_33 = New System.Windows.Forms.Label()
        Me.TXT_33 = New System.Windows.Forms.TextBox()
        Me.LBL_34 = New System.Windows.Forms.Label()
        Me.TXT_34 = New System.Windows.Forms.TextBox()
        Me.LBL_35 = New System.Windows.Forms.Label()
        Me.TXT_35 = New System.Windows.Forms.TextBox()
        Me.LBL_36 = New System.Windows.Forms.Label()
        Me.TXT_36 = New System.Windows.Forms.TextBox()
        Me.LBL_37 = New System.Windows.Forms.Label()
        Me.TXT_37 = New System.Windows.Forms.TextBox()
        Me.LBL_38 = New System.Windows.Forms.Label()
        Me.TXT_38 = New System.Windows.Forms.TextBox()
        Me.LBL_39 = New System.Windows.Forms.Label()
        Me.TXT_39 = New System.Windows.Forms.TextBox()
        Me.LBL_40 = New System.Windows.Forms.Label()
        Me.TXT_40 = New System.Windows.Forms.TextBox()
        Me.LBL_41 = New System.Windows.Forms.Label()
        Me.TXT_41 = New System.Windows.Forms.TextBox()
        Me.LBL_42 = New System.Windows.Forms.Label()
        Me.TXT_42 = New System.Windows.Forms.TextBox()
        Me.LBL_43 = New System.Windows.Forms.Label()
        Me.TXT_43 = New System.Windows.Forms.TextBox()
        Me.LBL_44 = New System.Windows.Forms.Label()
        Me.TXT_44 = New System.Windows.Forms.TextBox()
        Me.LBL_45 = New System.Windows.Forms.Label()
        Me.TXT_45 = New System.Windows.Forms.TextBox()
        Me.LBL_46 = New System.Windows.Forms.Label()
        Me.TXT_46 = New System.Windows.Forms.TextBox()
        Me.LBL_47 = New System.Windows.Forms.Label()
        Me.TXT_47 = New System.Windows.Forms.TextBox()
        Me.LBL_48 = New System.Windows.Forms.Label()
        Me.TXT_48 = New System.Windows.Forms.TextBox()
        Me.LBL_49 = New System.Windows.Forms.Label()
        Me.TXT_49 = New System.Windows.Forms.TextBox()
        Me.LBL_50 = New System.Windows.Forms.Label()
        Me.TXT_50 = New System.Windows.Forms.TextBox()
        Me.LBL_51 = New System.Windows.Forms.Label()
        Me.TXT_51 = New System.Windows.Forms.TextBox()
        Me.LBL_52 = New System.Windows.Forms.Label()
        Me.TXT_52 = New System.Windows.Forms.TextBox()
        Me.LBL_53 = New System.Windows.Forms.Label()
        Me.TXT_53 = New System.Windows.Forms.TextBox()
        Me.LBL_54 = New System.Windows.Forms.Label()
        Me.TXT_54 = New System.Windows.Forms.TextBox()
        Me.LBL_55 = New System.Windows.Forms.Label()
        Me.TXT_55 = New System.Windows.Forms.TextBox()
        Me.LBL_56 = New System.Windows.Forms.Label()
        Me.TXT_56 = New System.Windows.Forms.TextBox()
        Me.LBL_57 = New System.Windows.Forms.Label()
        Me.TXT_57 = New System.Windows.Forms.TextBox()
        Me.LBL_58 = New System.Windows.Forms.Label()
        Me.TXT_58 = New System.Windows.Forms.TextBox()
        Me.LBL_59 = New System.Windows.Forms.Label()
        Me.TXT_59 = New System.Windows.Forms.TextBox()
        Me.LBL_60 = New System.Windows.Forms.Label()
        Me.TXT_60 = New System.Windows.Forms.TextBox()
        Me.LBL_61 = New System.Windows.Forms.Label()
        Me.TXT_61 = New System.Windows.Forms.TextBox()
        Me.LBL_62 = New System.Windows.Forms.Label()
        Me.TXT_62 = New System.Windows.Forms.TextBox()
        Me.LBL_63 = New System.Windows.Forms.Label()
        Me.TXT_63 = New System.Windows.Forms.TextBox()
        Me.LBL_64 = New System.Windows.Forms.Label()
        Me.TXT_64 = New System.Windows.Forms.TextBox()
        Me.LBL_65 = New System.Windows.Forms.Label()
        Me.TXT_65 = New System.Windows.Forms.TextBox()
        Me.LBL_66 = New System.Windows.Forms.Label()
        Me.TXT_66 = New System.Windows.Forms.TextBox()
        Me.LBL_67 = New System.Windows.Forms.Label()
        Me.TXT_67 = New System.Windows.Forms.TextBox()
        Me.LBL_68 = New System.Windows.Forms.Label()
        Me.TXT_68 = New System.Windows.Forms.TextBox()
        Me.LBL_69 = New System.Windows.Forms.Label()
        Me.TXT_69 = New System.Windows.Forms.TextBox()
        Me.LBL_70 = New System.Windows.Forms.Label()
        Me.TXT_70 = New System.Windows.Forms.TextBox()
        Me.LBL_71 = New System.Windows.Forms.Label()
        Me.TXT_71 = New System.Windows.Forms.TextBox()
        Me.LBL_72 = New System.Windows.Forms.Label()
        Me.TXT_72 = New System.Windows.Forms.TextBox()
        Me.LBL_73 = New System.Windows.Forms.Label()
        Me.TXT_73 = New System.Windows.Forms.TextBox()
        Me.LBL_74 = New System.Windows.Forms.Label()
        Me.TXT_74 = New System.Windows.Forms.TextBox()
        Me.LBL_75 = New System.Windows.Forms.Label()
        Me.TXT_75 = New System.Windows.Forms.TextBox()
        Me.LBL_76 = New System.Windows.Forms.Label()
        Me.TXT_76 = New System.Windows.Forms.TextBox()
        Me.LBL_77 = New System.Windows.Forms.Label()
        Me.TXT_77 = New System.Windows.Forms.TextBox()
        Me.LBL_78 = New System.Windows.Forms.Label()
        Me.TXT_78 = New System.Windows.Forms.TextBox()
        Me.LBL_79 = New System.Windows.Forms.Label()
        Me.TXT_79 = New System.Windows.Forms.TextBox()
        Me.LBL_80 = New System.Windows.Forms.Label()
        Me.TXT_80 = New System.Windows.Forms.TextBox()
        Me.LBL_81 = New System.Windows.Forms.Label()
        Me.TXT_81 = New System.Windows.Forms.TextBox()
        Me.LBL_82 = New System.Windows.Forms.Label()
        Me.TXT_82 = New System.Windows.Forms.TextBox()
        Me.LBL_83 = New System.Windows.Forms.Label()
        Me.TXT_83 = New System.Windows.Forms.TextBox()
        Me.LBL_84 = New System.Windows.Forms.Label()
        Me.TXT_84 = New System.Windows.Forms.TextBox()
        Me.LBL_85 = New System.Windows.Forms.Label()
        Me.TXT_85 = New System.Windows.Forms.TextBox()
        Me.LBL_86 = New System.Windows.Forms.Label()
        Me.TXT_86 = New System.Windows.Forms.TextBox()
        Me.LBL_87 = New System.Windows.Forms.Label()
        Me.TXT_87 = New System.Windows.Forms.TextBox()
        Me.LBL_88 = New System.Windows.Forms.Label()
        Me.TXT_88 = New System.Windows.Forms.TextBox()
        Me.LBL_89 = New System.Windows.Forms.Label()
        Me.TXT_89 = New System.Windows.Forms.TextBox()
        Me.LBL_90 = New System.Windows.Forms.Label()
        Me.TXT_90 = New System.Windows.Forms.TextBox()
        Me.LBL_91 = New System.Windows.Forms.Label()
        Me.TXT_91 = New System.Windows.Forms.TextBox()
        Me.LBL_92 = New System.Windows.Forms.Label()
        Me.TXT_92 = New System.Windows.Forms.TextBox()
        Me.LBL_93 = New System.Windows.Forms.Label()
        Me.TXT_93 = New System.Windows.Forms.TextBox()
        Me.LBL_94 = New System.Windows.Forms.Label()
        Me.TXT_94 = New System.Windows.Forms.TextBox()
        Me.LBL_95 = New System.Windows.Forms.Label()
        Me.TXT_95 = New System.Windows.Forms.TextBox()
        Me.LBL_96 = New System.Windows.Forms.Label()
        Me.TXT_96 = New System.Windows.Forms.TextBox()
        Me.LBL_97 = New System.Windows.Forms.Label()
        Me.TXT_97 = New System.Windows.Forms.TextBox()
        Me.LBL_98 = New System.Windows.Forms.Label()
        Me.TXT_98 = New System.Windows.Forms.TextBox()
        Me.LBL_99 = New System.Windows.Forms.Label()
        Me.TXT_99 = New System.Windows.Forms.TextBox()
        Me.LBL_100 = New System.Windows.Forms.Label()
        Me.TXT_100 = New System.Windows.Forms.TextBox()
        Me.LBL_101 = New System.Windows.Forms.Label()
        Me.TXT_101 = New System.Windows.Forms.TextBox()
        Me.LBL_102 = New System.Windows.Forms.Label()
        Me.TXT_102 = New System.Windows.Forms.TextBox()
        Me.LBL_103 = New System.Windows.Forms.Label()
        Me.TXT_103 = New System.Windows.Forms.TextBox()
        Me.LBL_104 = New System.Windows.Forms.Label()
        Me.TXT_104 = New System.Windows.Forms.TextBox()
        Me.LBL_105 = New System.Windows.Forms.Label()
        Me.TXT_105 = New System.Windows.Forms.TextBox()
        Me.LBL_106 = New System.Windows.Forms.Label()
        Me.TXT_106 = New System.Windows.Forms.TextBox()
        Me.LBL_107 = New System.Windows.Forms.Label()
        Me.TXT_107 = New System.Windows.Forms.TextBox()
        Me.LBL_108 = New System.Windows.Forms.Label()
        Me.TXT_108 = New System.Windows.Forms.TextBox()
        Me.LBL_109 = New System.Windows.Forms.Label()
        Me.TXT_109 = New System.Windows.Forms.TextBox()
        Me.LBL_110 = New System.Windows.Forms.Label()
        Me.TXT_110 = New System.Windows.Forms.TextBox()
        Me.LBL_111 = New System.Windows.Forms.Label()
        Me.TXT_111 = New System.Windows.Forms.TextBox()
        Me.LBL_112 = New System.Windows.Forms.Label()
        Me.TXT_112 = New System.Windows.Forms.TextBox()
        Me.LBL_113 = New System.Windows.Forms.Label()
        Me.TXT_113 = New System.Windows.Forms.TextBox()
        Me.LBL_114 = New System.Windows.Forms.Label()
        Me.TXT_114 = New System.Windows.Forms.TextBox()
        Me.LBL_115 = New System.Windows.Forms.Label()
        Me.TXT_115 = New System.Windows.Forms.TextBox()
        Me.LBL_116 = New System.Windows.Forms.Label()
        Me.TXT_116 = New System.Windows.Forms.TextBox()
        Me.LBL_117 = New System.Windows.Forms.Label()
        Me.TXT_117 = New System.Windows.Forms.TextBox()
        Me.LBL_118 = New System.Windows.Forms.Label()
        Me.TXT_118 = New System.Windows.Forms.TextBox()
        Me.LBL_119 = New System.Windows.Forms.Label()
        Me.TXT_119 = New System.Windows.Forms.TextBox()
        Me.LBL_120 = New System.Windows.Forms.Label()
        Me.TXT_120 = New System.Windows.Forms.TextBox()
        Me.LBL_121 = New System.Windows.Forms.Label()
        Me.TXT_121 = New System.Windows.Forms.TextBox()
        Me.LBL_122 = New System.Windows.Forms.Label()
        Me.TXT_122 = New System.Windows.Forms.TextBox()
        Me.LBL_123 = New System.Windows.Forms.Label()
        Me.TXT_123 = New System.Windows.Forms.TextBox()
        Me.LBL_124 = New System.Windows.Forms.Label()
        Me.TXT_124 = New System.Windows.Forms.TextBox()
        Me.LBL_125 = New System.Windows.Forms.Label()
        Me.TXT_125 = New System.Windows.Forms.TextBox()
        Me.LBL_126 = New System.Windows.Forms.Label()
        Me.TXT_126 = New System.Windows.Forms.TextBox()
        Me.LBL_127 = New System.Windows.Forms.Label()
        Me.TXT_127 = New System.Windows.Forms.TextBox()
        Me.LBL_128 = New System.Windows.Forms.Label()
        Me.TXT_128 = New System.Windows.Forms.TextBox()
        Me.LBL_129 = New System.Windows.Forms.Label()
        Me.TXT_129 = New System.Windows.Forms.TextBox()
        Me.LBL_130 = New System.Windows.Forms.Label()
        Me.TXT_130 = New System.Windows.Forms.TextBox()
        Me.LBL_131 = New System.Windows.Forms.Label()
        Me.TXT_131 = New System.Windows.Forms.TextBox()
        Me.LBL_132 = New System.Windows.Forms.Label()
        Me.TXT_132 = New System.Windows.Forms.TextBox()
        Me.LBL_133 = New System.Windows.Forms.Label()
        Me.TXT_133 = New System.Windows.Forms.TextBox()
        Me.LBL_134 = New System.Windows.Forms.Label()
        Me.TXT_134 = New System.Windows.Forms.TextBox()
        Me.LBL_135 = New System.Windows.Forms.Label()
        Me.TXT_135 = New System.Windows.Forms.TextBox()
        Me.LBL_136 = New System.Windows.Forms.Label()
        Me.TXT_136 = New System.Windows.Forms.TextBox()
        Me.LBL_137 = New System.Windows.Forms.Label()
        Me.TXT_137 = New System.Windows.Forms.TextBox()
        Me.LBL_138 = New System.Windows.Forms.Label()
        Me.TXT_138 = New System.Windows.Forms.TextBox()
        Me.LBL_139 = New System.Windows.Forms.Label()
        Me.TXT_139 = New System.Windows.Forms.TextBox()
        Me.LBL_140 = New System.Windows.Forms.Label()
        Me.TXT_140 = New System.Windows.Forms.TextBox()
        Me.LBL_141 = New System.Windows.Forms.Label()
        Me.TXT_141 = New System.Windows.Forms.TextBox()
        Me.LBL_142 = New System.Windows.Forms.Label()
        Me.TXT_142 = New System.Windows.Forms.TextBox()
        Me.LBL_143 = New System.Windows.Forms.Label()
        Me.TXT_143 = New System.Windows.Forms.TextBox()
        Me.LBL_144 = New System.Windows.Forms.Label()
        Me.TXT_144 = New System.Windows.Forms.TextBox()
        Me.LBL_145 = New System.Windows.Forms.Label()
        Me.TXT_145 = New System.Windows.Forms.TextBox()
        Me.LBL_146 = New System.Windows.Forms.Label()
        Me.TXT_146 = New System.Windows.Forms.TextBox()
        Me.LBL_147 = New System.Windows.Forms.Label()
        Me.TXT_147 = New System.Windows.Forms.TextBox()
        Me.LBL_148 = New System.Windows.Forms.Label()
        Me.TXT_148 = New System.Windows.Forms.TextBox()
        Me.LBL_149 = New System.Windows.Forms.Label()
        Me.TXT_149 = New System.Windows.Forms.TextBox()
        Me.LBL_150 = New System.Windows.Forms.Label()
        Me.TXT_150 = New System.Windows.Forms.TextBox()
        Me.LBL_151 = New System.Windows.Forms.Label()
        Me.TXT_151 = New System.Windows.Forms.TextBox()
        Me.LBL_152 = New System.Windows.Forms.Label()
        Me.TXT_152 = New System.Windows.Forms.TextBox()
        Me.LBL_153 = New System.Windows.Forms.Label()
        Me.TXT_153 = New System.Windows.Forms.TextBox()
        Me.LBL_154 = New System.Windows.Forms.Label()
        Me.TXT_154 = New System.Windows.Forms.TextBox()
        Me.LBL_155 = New System.Windows.Forms.Label()
        Me.TXT_155 = New System.Windows.Forms.TextBox()
        Me.LBL_156 = New System.Windows.Forms.Label()
        Me.TXT_156 = New System.Windows.Forms.TextBox()
        Me.LBL_157 = New System.Windows.Forms.Label()
        Me.TXT_157 = New System.Windows.Forms.TextBox()
        Me.LBL_158 = New System.Windows.Forms.Label()
        Me.TXT_158 = New System.Windows.Forms.TextBox()
        Me.LBL_159 = New System.Windows.Forms.Label()
        Me.TXT_159 = New System.Windows.Forms.TextBox()
        Me.LBL_160 = New System.Windows.Forms.Label()
        Me.TXT_160 = New System.Windows.Forms.TextBox()
        Me.LBL_161 = New System.Windows.Forms.Label()
        Me.TXT_161 = New System.Windows.Forms.TextBox()
        Me.LBL_162 = New System.Windows.Forms.Label()
        Me.TXT_162 = New System.Windows.Forms.TextBox()
        Me.LBL_163 = New System.Windows.Forms.Label()
        Me.TXT_163 = New System.Windows.Forms.TextBox()
        Me.LBL_164 = New System.Windows.Forms.Label()
        Me.TXT_164 = New System.Windows.Forms.TextBox()
        Me.LBL_165 = New System.Windows.Forms.Label()
        Me.TXT_165 = New System.Windows.Forms.TextBox()
        Me.LBL_166 = New System.Windows.Forms.Label()
        Me.TXT_166 = New System.Windows.Forms.TextBox()
        Me.LBL_167 = New System.Windows.Forms.Label()
        Me.TXT_167 = New System.Windows.Forms.TextBox()
        Me.LBL_168 = New System.Windows.Forms.Label()
        Me.TXT_168 = New System.Windows.Forms.TextBox()
        Me.LBL_169 = New System.Windows.Forms.Label()
        Me.TXT_169 = New System.Windows.Forms.TextBox()
        Me.LBL_170 = New System.Windows.Forms.Label()
        Me.TXT_170 = New System.Windows.Forms.TextBox()
        Me.LBL_171 = New System.Windows.Forms.Label()
        Me.TXT_171 = New System.Windows.Forms.TextBox()
        Me.LBL_172 = New System.Windows.Forms.Label()
        Me.TXT_172 = New System.Windows.Forms.TextBox()
        Me.LBL_173 = New System.Windows.Forms.Label()
        Me.TXT_173 = New System.Windows.Forms.TextBox()
        Me.LBL_174 = New System.Windows.Forms.Label()
        Me.TXT_174 = New System.Windows.Forms.TextBox()
        Me.LBL_175 = New System.Windows.Forms.Label()
        Me.TXT_175 = New System.Windows.Forms.TextBox()
        Me.LBL_176 = New System.Windows.Forms.Label()
        Me.TXT_176 = New System.Windows.Forms.TextBox()
        Me.LBL_177 = New System.Windows.Forms.Label()
        Me.TXT_177 = New System.Windows.Forms.TextBox()
        Me.LBL_178 = New System.Windows.Forms.Label()
        Me.TXT_178 = New System.Windows.Forms.TextBox()
        Me.LBL_179 = New System.Windows.Forms.Label()
        Me.TXT_179 = New System.Windows.Forms.TextBox()
        Me.LBL_180 = New System.Windows.Forms.Label()
        Me.TXT_180 = New System.Windows.Forms.TextBox()
        Me.LBL_181 = New System.Windows.Forms.Label()
        Me.TXT_181 = New System.Windows.Forms.TextBox()
        Me.LBL_182 = New System.Windows.Forms.Label()
        Me.TXT_182 = New System.Windows.Forms.TextBox()
        Me.LBL_183 = New System.Windows.Forms.Label()
        Me.TXT_183 = New System.Windows.Forms.TextBox()
        Me.LBL_184 = New System.Windows.Forms.Label()
        Me.TXT_184 = New System.Windows.Forms.TextBox()
        Me.LBL_185 = New System.Windows.Forms.Label()
        Me.TXT_185 = New System.Windows.Forms.TextBox()
        Me.LBL_186 = New System.Windows.Forms.Label()
        Me.TXT_186 = New System.Windows.Forms.TextBox()
        Me.LBL_187 = New System.Windows.Forms.Label()
        Me.TXT_187 = New System.Windows.Forms.TextBox()
        Me.LBL_188 = New System.Windows.Forms.Label()
        Me.TXT_188 = New System.Windows.Forms.TextBox()
        Me.LBL_189 = New System.Windows.Forms.Label()
        Me.TXT_189 = New System.Windows.Forms.TextBox()
        Me.LBL_190 = New System.Windows.Forms.Label()
        Me.TXT_190 = New System.Windows.Forms.TextBox()
        Me.LBL_191 = New System.Windows.Forms.Label()
        Me.TXT_191 = New System.Windows.Forms.TextBox()
        Me.LBL_192 = New System.Windows.Forms.Label()
        Me.TXT_192 = New System.Windows.Forms.TextBox()
        Me.LBL_193 = New System.Windows.Forms.Label()
        Me.TXT_193 = New System.Windows.Forms.TextBox()
        Me.LBL_194 = New System.Windows.Forms.Label()
        Me.TXT_194 = New System.Windows.Forms.TextBox()
        Me.LBL_195 = New System.Windows.Forms.Label()
        Me.TXT_195 = New System.Windows.Forms.TextBox()
        Me.LBL_196 = New System.Windows.Forms.Label()
        Me.TXT_196 = New System.Windows.Forms.TextBox()
        Me.LBL_197 = New System.Windows.Forms.Label()
        Me.TXT_197 = New System.Windows.Forms.TextBox()
        Me.LBL_198 = New System.Windows.Forms.Label()
        Me.TXT_198 = New System.Windows.Forms.TextBox()
        Me.LBL_199 = New System.Windows.Forms.Label()
        Me.TXT_199 = New System.Windows.Forms.TextBox()
        Me.LBL_200 = New System.Windows.Forms.Label()
        Me.TXT_200 = New System.Windows.Forms.TextBox()
        Me.LBL_201 = New System.Windows.Forms.Label()
        Me.TXT_201 = New System.Windows.Forms.TextBox()
        Me.LBL_202 = New System.Windows.Forms.Label()
        Me.TXT_202 = New System.Windows.Forms.TextBox()
        Me.LBL_203 = New System.Windows.Forms.Label()
        Me.TXT_203 = New System.Windows.Forms.TextBox()
        Me.LBL_204 = New System.Windows.Forms.Label()
        Me.TXT_204 = New System.Windows.Forms.TextBox()
        Me.LBL_205 = New System.Windows.Forms.Label()
        Me.TXT_205 = New System.Windows.Forms.TextBox()
        Me.LBL_206 = New System.Windows.Forms.Label()
        Me.TXT_206 = New System.Windows.Forms.TextBox()
        Me.LBL_207 = New System.Windows.Forms.Label()
        Me.TXT_207 = New System.Windows.Forms.TextBox()
        Me.LBL_208 = New System.Windows.Forms.Label()
        Me.TXT_208 = New System.Windows.Forms.TextBox()
        Me.LBL_209 = New System.Windows.Forms.Label()
        Me.TXT_209 = New System.Windows.Forms.TextBox()
        Me.LBL_210 = New System.Windows.Forms.Label()
        Me.TXT_210 = New System.Windows.Forms.TextBox()
        Me.LBL_211 = New System.Windows.Forms.Label()
        Me.TXT_211 = New System.Windows.Forms.TextBox()
        Me.LBL_212 = New System.Windows.Forms.Label()
        Me.TXT_212 = New System.Windows.Forms.TextBox()
        Me.LBL_213 = New System.Windows.Forms.Label()
        Me.TXT_213 = New System.Windows.Forms.TextBox()
        Me.LBL_214 = New System.Windows.Forms.Label()
        Me.TXT_214 = New System.Windows.Forms.TextBox()
        Me.LBL_215 = New System.Windows.Forms.Label()
        Me.TXT_215 = New System.Windows.Forms.TextBox()
        Me.LBL_216 = New System.Windows.Forms.Label()
        Me.TXT_216 = New System.Windows.Forms.TextBox()
        Me.LBL_217 = New System.Windows.Forms.Label()
        Me.TXT_217 = New System.Windows.Forms.TextBox()
        Me.LBL_218 = New System.Windows.Forms.Label()
        Me.TXT_218 = New System.Windows.Forms.TextBox()
        Me.LBL_219 = New System.Windows.Forms.Label()
        Me.TXT_219 = New System.Windows.Forms.TextBox()
        Me.LBL_220 = New System.Windows.Forms.Label()
        Me.TXT_220 = New System.Windows.Forms.TextBox()
        Me.LBL_221 = New System.Windows.Forms.Label()
        Me.TXT_221 = New System.Windows.Forms.TextBox()
        Me.LBL_222 = New System.Windows.Forms.Label()
        Me.TXT_222 = New System.Windows.Forms.TextBox()
        Me.LBL_223 = New System.Windows.Forms.Label()
        Me.TXT_223 = New System.Windows.Forms.TextBox()
        Me.LBL_224 = New System.Windows.Forms.Label()
        Me.TXT_224 = New System.Windows.Forms.TextBox()
        Me.LBL_225 = New System.Windows.Forms.Label()
        Me.TXT_225 = New System.Windows.Forms.TextBox()
        Me.LBL_226 = New System.Windows.Forms.Label()
        Me.TXT_226 = New System.Windows.Forms.TextBox()
        Me.LBL_227 = New System.Windows.Forms.Label()
        Me.TXT_227 = New System.Windows.Forms.TextBox()
        Me.LBL_228 = New System.Windows.Forms.Label()
        Me.TXT_228 = New System.Windows.Forms.TextBox()
        Me.LBL_229 = New System.Windows.Forms.Label()
        Me.TXT_229 = New System.Windows.Forms.TextBox()
        Me.LBL_230 = New System.Windows.Forms.Label()
        Me.TXT_230 = New System.Windows.Forms.TextBox()
        Me.LBL_231 = New System.Windows.Forms.Label()
        Me.TXT_231 = New System.Windows.Forms.TextBox()
        Me.LBL_232 = New System.Windows.Forms.Label()
        Me.TXT_232 = New System.Windows.Forms.TextBox()
        Me.LBL_233 = New System.Windows.Forms.Label()
        Me.TXT_233 = New System.Windows.Forms.TextBox()
        Me.LBL_234 = New System.Windows.Forms.Label()
        Me.TXT_234 = New System.Windows.Forms.TextBox()
        Me.LBL_235 = New System.Windows.Forms.Label()
        Me.TXT_235 = New System.Windows.Forms.TextBox()
        Me.LBL_236 = New System.Windows.Forms.Label()
        Me.TXT_236 = New System.Windows.Forms.TextBox()
        Me.LBL_237 = New System.Windows.Forms.Label()
        Me.TXT_237 = New System.Windows.Forms.TextBox()
        Me.LBL_238 = New System.Windows.Forms.Label()
        Me.TXT_238 = New System.Windows.Forms.TextBox()
        Me.LBL_239 = New System.Windows.Forms.Label()
        Me.TXT_239 = New System.Windows.Forms.TextBox()
        Me.LBL_240 = New System.Windows.Forms.Label()
        Me.TXT_240 = New System.Windows.Forms.TextBox()
        Me.LBL_241 = New System.Windows.Forms.Label()
        Me.TXT_241 = New System.Windows.Forms.TextBox()
        Me.LBL_242 = New System.Windows.Forms.Label()
        Me.TXT_242 = New System.Windows.Forms.TextBox()
        Me.LBL_243 = New System.Windows.Forms.Label()
        Me.TXT_243 = New System.Windows.Forms.TextBox()
        Me.LBL_244 = New System.Windows.Forms.Label()
        Me.TXT_244 = New System.Windows.Forms.TextBox()
        Me.LBL_245 = New System.Windows.Forms.Label()
        Me.TXT_245 = New System.Windows.Forms.TextBox()
        Me.LBL_246 = New System.Windows.Forms.Label()
        Me.TXT_246 = New System.Windows.Forms.TextBox()
        Me.LBL_247 = New System.Windows.Forms.Label()
        Me.TXT_247 = New System.Windows.Forms.TextBox()
        Me.LBL_248 = New System.Windows.Forms.Label()
        Me.TXT_248 = New System.Windows.Forms.TextBox()
        Me.LBL_249 = New System.Windows.Forms.Label()
        Me.TXT_249 = New System.Windows.Forms.TextBox()
        Me.TAB_1 = New System.Windows.Forms.TabPage()
        Me.TAB_2 = New System.Windows.Forms.TabPage()
        Me.TAB_3 = New System.Windows.Forms.TabPage()
        Me.TAB_4 = New System.Windows.Forms.TabPage()
        Me.TAB_5 = New System.Windows.Forms.TabPage()
        Me.TAB_6 = New System.Windows.Forms.TabPage()
        Me.TAB_7 = New System.Windows.Forms.TabPage()
        Me.TAB_8 = New System.Windows.Forms.TabPage()
        Me.TAB_9 = New System.Windows.Forms.TabPage()
        Me.TAB_10 = New System.Windows.Forms.TabPage()
        Me.TAB_11 = New System.Windows.Forms.TabPage()
        Me.TAB_12 = New System.Windows.Forms.TabPage()
        Me.TAB_13 = New System.Windows.Forms.TabPage()
        Me.TAB_14 = New System.Windows.Forms.TabPage()
        Me.TbControl_Configuracoes = New System.Windows.Forms.TabControl()
        Me.MenuStrip1.SuspendLayout()
        Me.TbControl_Configuracoes.SuspendLayout()
        Me.TAB_1.SuspendLayout()
        Me.TAB_2.SuspendLayout()
        Me.TAB_3.SuspendLayout()
        Me.TAB_4.SuspendLayout()
        Me.TAB_5.SuspendLayout()
        Me.TAB_6.SuspendLayout()
        Me.TAB_7.SuspendLayout()
        Me.TAB_8.SuspendLayout()
        Me.TAB_9.SuspendLayout()
        Me.TAB_10.SuspendLayout()
        Me.TAB_11.SuspendLayout()
        Me.TAB_12.SuspendLayout()
        Me.TAB_13.SuspendLayout()
        Me.TAB_14.SuspendLayout()
        Me.SuspendLayout()
        Me.MenuStrip1.BackColor = System.Drawing.Color.Silver
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TOOL_Salva})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1018, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.TOOL_Salva.BackColor = System.Drawing.Color.Silver
        Me.TOOL_Salva.Name = "TOOL_Salva"
        Me.TOOL_Salva.Size = New System.Drawing.Size(46, 20)
        Me.TOOL_Salva.Text = "Salva"
        Me.BTN_Calibracao.BackColor = System.Drawing.Color.Silver
        Me.BTN_Calibracao.Location = New System.Drawing.Point(12, 30)
        Me.BTN_Calibracao.Name = "BTN_Calibracao"
        Me.BTN_Calibracao.Size = New System.Drawing.Size(120, 30)
        Me.BTN_Calibracao.TabIndex = 1
        Me.BTN_Calibracao.Text = "Calibração"
        Me.CHBOX_0.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_0.Location = New System.Drawing.Point(6, 10)
        Me.CHBOX_0.Name = "CHBOX_0"
        Me.CHBOX_0.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_0.TabIndex = 0
        Me.CHBOX_1.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_1.Location = New System.Drawing.Point(6, 41)
        Me.CHBOX_1.Name = "CHBOX_1"
        Me.CHBOX_1.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_1.TabIndex = 1
        Me.CHBOX_2.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_2.Location = New System.Drawing.Point(6, 72)
        Me.CHBOX_2.Name = "CHBOX_2"
        Me.CHBOX_2.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_2.TabIndex = 2
        Me.CHBOX_3.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_3.Location = New System.Drawing.Point(6, 103)
        Me.CHBOX_3.Name = "CHBOX_3"
        Me.CHBOX_3.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_3.TabIndex = 3
        Me.CHBOX_4.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_4.Location = New System.Drawing.Point(6, 134)
        Me.CHBOX_4.Name = "CHBOX_4"
        Me.CHBOX_4.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_4.TabIndex = 4
        Me.CHBOX_5.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_5.Location = New System.Drawing.Point(6, 165)
        Me.CHBOX_5.Name = "CHBOX_5"
        Me.CHBOX_5.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_5.TabIndex = 5
        Me.CHBOX_6.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_6.Location = New System.Drawing.Point(6, 196)
        Me.CHBOX_6.Name = "CHBOX_6"
        Me.CHBOX_6.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_6.TabIndex = 6
        Me.CHBOX_7.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_7.Location = New System.Drawing.Point(6, 227)
        Me.CHBOX_7.Name = "CHBOX_7"
        Me.CHBOX_7.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_7.TabIndex = 7
        Me.CHBOX_8.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_8.Location = New System.Drawing.Point(6, 258)
        Me.CHBOX_8.Name = "CHBOX_8"
        Me.CHBOX_8.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_8.TabIndex = 8
        Me.CHBOX_9.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_9.Location = New System.Drawing.Point(6, 289)
        Me.CHBOX_9.Name = "CHBOX_9"
        Me.CHBOX_9.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_9.TabIndex = 9
        Me.CHBOX_10.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_10.Location = New System.Drawing.Point(6, 320)
        Me.CHBOX_10.Name = "CHBOX_10"
        Me.CHBOX_10.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_10.TabIndex = 10
        Me.CHBOX_11.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_11.Location = New System.Drawing.Point(6, 351)
        Me.CHBOX_11.Name = "CHBOX_11"
        Me.CHBOX_11.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_11.TabIndex = 11
        Me.CHBOX_12.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_12.Location = New System.Drawing.Point(6, 382)
        Me.CHBOX_12.Name = "CHBOX_12"
        Me.CHBOX_12.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_12.TabIndex = 12
        Me.CHBOX_13.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_13.Location = New System.Drawing.Point(6, 413)
        Me.CHBOX_13.Name = "CHBOX_13"
        Me.CHBOX_13.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_13.TabIndex = 13
        Me.CHBOX_14.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_14.Location = New System.Drawing.Point(6, 444)
        Me.CHBOX_14.Name = "CHBOX_14"
        Me.CHBOX_14.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_14.TabIndex = 14
        Me.CHBOX_15.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_15.Location = New System.Drawing.Point(6, 475)
        Me.CHBOX_15.Name = "CHBOX_15"
        Me.CHBOX_15.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_15.TabIndex = 15
        Me.CHBOX_16.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_16.Location = New System.Drawing.Point(6, 506)
        Me.CHBOX_16.Name = "CHBOX_16"
        Me.CHBOX_16.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_16.TabIndex = 16
        Me.CHBOX_17.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_17.Location = New System.Drawing.Point(496, 10)
        Me.CHBOX_17.Name = "CHBOX_17"
        Me.CHBOX_17.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_17.TabIndex = 17
        Me.CHBOX_18.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_18.Location = New System.Drawing.Point(496, 41)
        Me.CHBOX_18.Name = "CHBOX_18"
        Me.CHBOX_18.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_18.TabIndex = 18
        Me.CHBOX_19.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_19.Location = New System.Drawing.Point(496, 72)
        Me.CHBOX_19.Name = "CHBOX_19"
        Me.CHBOX_19.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_19.TabIndex = 19
        Me.CHBOX_20.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_20.Location = New System.Drawing.Point(496, 103)
        Me.CHBOX_20.Name = "CHBOX_20"
        Me.CHBOX_20.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_20.TabIndex = 20
        Me.CHBOX_21.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_21.Location = New System.Drawing.Point(496, 134)
        Me.CHBOX_21.Name = "CHBOX_21"
        Me.CHBOX_21.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_21.TabIndex = 21
        Me.CHBOX_22.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_22.Location = New System.Drawing.Point(496, 165)
        Me.CHBOX_22.Name = "CHBOX_22"
        Me.CHBOX_22.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_22.TabIndex = 22
        Me.CHBOX_23.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_23.Location = New System.Drawing.Point(496, 196)
        Me.CHBOX_23.Name = "CHBOX_23"
        Me.CHBOX_23.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_23.TabIndex = 23
        Me.CHBOX_24.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_24.Location = New System.Drawing.Point(496, 227)
        Me.CHBOX_24.Name = "CHBOX_24"
        Me.CHBOX_24.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_24.TabIndex = 24
        Me.CHBOX_25.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_25.Location = New System.Drawing.Point(496, 258)
        Me.CHBOX_25.Name = "CHBOX_25"
        Me.CHBOX_25.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_25.TabIndex = 25
        Me.CHBOX_26.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_26.Location = New System.Drawing.Point(496, 289)
        Me.CHBOX_26.Name = "CHBOX_26"
        Me.CHBOX_26.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_26.TabIndex = 26
        Me.CHBOX_27.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_27.Location = New System.Drawing.Point(496, 320)
        Me.CHBOX_27.Name = "CHBOX_27"
        Me.CHBOX_27.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_27.TabIndex = 27
        Me.CHBOX_28.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_28.Location = New System.Drawing.Point(496, 351)
        Me.CHBOX_28.Name = "CHBOX_28"
        Me.CHBOX_28.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_28.TabIndex = 28
        Me.CHBOX_29.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_29.Location = New System.Drawing.Point(496, 382)
        Me.CHBOX_29.Name = "CHBOX_29"
        Me.CHBOX_29.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_29.TabIndex = 29
        Me.CHBOX_30.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_30.Location = New System.Drawing.Point(496, 413)
        Me.CHBOX_30.Name = "CHBOX_30"
        Me.CHBOX_30.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_30.TabIndex = 30
        Me.CHBOX_31.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_31.Location = New System.Drawing.Point(496, 444)
        Me.CHBOX_31.Name = "CHBOX_31"
        Me.CHBOX_31.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_31.TabIndex = 31
        Me.CHBOX_32.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_32.Location = New System.Drawing.Point(496, 475)
        Me.CHBOX_32.Name = "CHBOX_32"
        Me.CHBOX_32.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_32.TabIndex = 32
        Me.CHBOX_33.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_33.Location = New System.Drawing.Point(496, 506)
        Me.CHBOX_33.Name = "CHBOX_33"
        Me.CHBOX_33.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_33.TabIndex = 33
        Me.CHBOX_34.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_34.Location = New System.Drawing.Point(6, 10)
        Me.CHBOX_34.Name = "CHBOX_34"
        Me.CHBOX_34.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_34.TabIndex = 34
        Me.CHBOX_35.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_35.Location = New System.Drawing.Point(6, 41)
        Me.CHBOX_35.Name = "CHBOX_35"
        Me.CHBOX_35.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_35.TabIndex = 35
        Me.CHBOX_36.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_36.Location = New System.Drawing.Point(6, 72)
        Me.CHBOX_36.Name = "CHBOX_36"
        Me.CHBOX_36.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_36.TabIndex = 36
        Me.CHBOX_37.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_37.Location = New System.Drawing.Point(6, 103)
        Me.CHBOX_37.Name = "CHBOX_37"
        Me.CHBOX_37.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_37.TabIndex = 37
        Me.CHBOX_38.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_38.Location = New System.Drawing.Point(6, 134)
        Me.CHBOX_38.Name = "CHBOX_38"
        Me.CHBOX_38.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_38.TabIndex = 38
        Me.CHBOX_39.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_39.Location = New System.Drawing.Point(6, 165)
        Me.CHBOX_39.Name = "CHBOX_39"
        Me.CHBOX_39.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_39.TabIndex = 39
        Me.CHBOX_40.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_40.Location = New System.Drawing.Point(6, 196)
        Me.CHBOX_40.Name = "CHBOX_40"
        Me.CHBOX_40.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_40.TabIndex = 40
        Me.CHBOX_41.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_41.Location = New System.Drawing.Point(6, 227)
        Me.CHBOX_41.Name = "CHBOX_41"
        Me.CHBOX_41.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_41.TabIndex = 41
        Me.CHBOX_42.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_42.Location = New System.Drawing.Point(6, 258)
        Me.CHBOX_42.Name = "CHBOX_42"
        Me.CHBOX_42.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_42.TabIndex = 42
        Me.CHBOX_43.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_43.Location = New System.Drawing.Point(6, 289)
        Me.CHBOX_43.Name = "CHBOX_43"
        Me.CHBOX_43.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_43.TabIndex = 43
        Me.CHBOX_44.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_44.Location = New System.Drawing.Point(6, 320)
        Me.CHBOX_44.Name = "CHBOX_44"
        Me.CHBOX_44.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_44.TabIndex = 44
        Me.CHBOX_45.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_45.Location = New System.Drawing.Point(6, 351)
        Me.CHBOX_45.Name = "CHBOX_45"
        Me.CHBOX_45.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_45.TabIndex = 45
        Me.CHBOX_46.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_46.Location = New System.Drawing.Point(6, 382)
        Me.CHBOX_46.Name = "CHBOX_46"
        Me.CHBOX_46.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_46.TabIndex = 46
        Me.CHBOX_47.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_47.Location = New System.Drawing.Point(6, 413)
        Me.CHBOX_47.Name = "CHBOX_47"
        Me.CHBOX_47.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_47.TabIndex = 47
        Me.CHBOX_48.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_48.Location = New System.Drawing.Point(6, 444)
        Me.CHBOX_48.Name = "CHBOX_48"
        Me.CHBOX_48.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_48.TabIndex = 48
        Me.CHBOX_49.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_49.Location = New System.Drawing.Point(6, 475)
        Me.CHBOX_49.Name = "CHBOX_49"
        Me.CHBOX_49.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_49.TabIndex = 49
        Me.CHBOX_50.BackColor = System.Drawing.Color.Silver
        Me.CHBOX_50.Location = New System.Drawing.Point(6, 506)
        Me.CHBOX_50.Name = "CHBOX_50"
        Me.CHBOX_50.Size = New System.Drawing.Size(476, 24)
        Me.CHBOX_50.TabIndex = 50
        Me.LBL_V_0.Location = New System.Drawing.Point(6, 13)
        Me.LBL_V_0.Name = "LBL_V_0"
        Me.LBL_V_0.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_0.Location = New System.Drawing.Point(262, 10)
        Me.TXT_V_0.Name = "TXT_V_0"
        Me.TXT_V_0.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_0.TabIndex = 0
        Me.CMBBOX_0.FormattingEnabled = True
        Me.CMBBOX_0.Location = New System.Drawing.Point(262, 10)
        Me.CMBBOX_0.Name = "CMBBOX_0"
        Me.CMBBOX_0.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_0.TabIndex = 0
        Me.LBL_V_1.Location = New System.Drawing.Point(6, 44)
        Me.LBL_V_1.Name = "LBL_V_1"
        Me.LBL_V_1.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_1.Location = New System.Drawing.Point(262, 41)
        Me.TXT_V_1.Name = "TXT_V_1"
        Me.TXT_V_1.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_1.TabIndex = 1
        Me.CMBBOX_1.FormattingEnabled = True
        Me.CMBBOX_1.Location = New System.Drawing.Point(262, 41)
        Me.CMBBOX_1.Name = "CMBBOX_1"
        Me.CMBBOX_1.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_1.TabIndex = 1
        Me.LBL_V_2.Location = New System.Drawing.Point(6, 75)
        Me.LBL_V_2.Name = "LBL_V_2"
        Me.LBL_V_2.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_2.Location = New System.Drawing.Point(262, 72)
        Me.TXT_V_2.Name = "TXT_V_2"
        Me.TXT_V_2.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_2.TabIndex = 2
        Me.CMBBOX_2.FormattingEnabled = True
        Me.CMBBOX_2.Location = New System.Drawing.Point(262, 72)
        Me.CMBBOX_2.Name = "CMBBOX_2"
        Me.CMBBOX_2.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_2.TabIndex = 2
        Me.LBL_V_3.Location = New System.Drawing.Point(6, 106)
        Me.LBL_V_3.Name = "LBL_V_3"
        Me.LBL_V_3.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_3.Location = New System.Drawing.Point(262, 103)
        Me.TXT_V_3.Name = "TXT_V_3"
        Me.TXT_V_3.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_3.TabIndex = 3
        Me.CMBBOX_3.FormattingEnabled = True
        Me.CMBBOX_3.Location = New System.Drawing.Point(262, 103)
        Me.CMBBOX_3.Name = "CMBBOX_3"
        Me.CMBBOX_3.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_3.TabIndex = 3
        Me.LBL_V_4.Location = New System.Drawing.Point(6, 137)
        Me.LBL_V_4.Name = "LBL_V_4"
        Me.LBL_V_4.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_4.Location = New System.Drawing.Point(262, 134)
        Me.TXT_V_4.Name = "TXT_V_4"
        Me.TXT_V_4.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_4.TabIndex = 4
        Me.CMBBOX_4.FormattingEnabled = True
        Me.CMBBOX_4.Location = New System.Drawing.Point(262, 134)
        Me.CMBBOX_4.Name = "CMBBOX_4"
        Me.CMBBOX_4.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_4.TabIndex = 4
        Me.LBL_V_5.Location = New System.Drawing.Point(6, 168)
        Me.LBL_V_5.Name = "LBL_V_5"
        Me.LBL_V_5.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_5.Location = New System.Drawing.Point(262, 165)
        Me.TXT_V_5.Name = "TXT_V_5"
        Me.TXT_V_5.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_5.TabIndex = 5
        Me.CMBBOX_5.FormattingEnabled = True
        Me.CMBBOX_5.Location = New System.Drawing.Point(262, 165)
        Me.CMBBOX_5.Name = "CMBBOX_5"
        Me.CMBBOX_5.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_5.TabIndex = 5
        Me.LBL_V_6.Location = New System.Drawing.Point(6, 199)
        Me.LBL_V_6.Name = "LBL_V_6"
        Me.LBL_V_6.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_6.Location = New System.Drawing.Point(262, 196)
        Me.TXT_V_6.Name = "TXT_V_6"
        Me.TXT_V_6.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_6.TabIndex = 6
        Me.CMBBOX_6.FormattingEnabled = True
        Me.CMBBOX_6.Location = New System.Drawing.Point(262, 196)
        Me.CMBBOX_6.Name = "CMBBOX_6"
        Me.CMBBOX_6.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_6.TabIndex = 6
        Me.LBL_V_7.Location = New System.Drawing.Point(6, 230)
        Me.LBL_V_7.Name = "LBL_V_7"
        Me.LBL_V_7.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_7.Location = New System.Drawing.Point(262, 227)
        Me.TXT_V_7.Name = "TXT_V_7"
        Me.TXT_V_7.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_7.TabIndex = 7
        Me.CMBBOX_7.FormattingEnabled = True
        Me.CMBBOX_7.Location = New System.Drawing.Point(262, 227)
        Me.CMBBOX_7.Name = "CMBBOX_7"
        Me.CMBBOX_7.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_7.TabIndex = 7
        Me.LBL_V_8.Location = New System.Drawing.Point(6, 261)
        Me.LBL_V_8.Name = "LBL_V_8"
        Me.LBL_V_8.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_8.Location = New System.Drawing.Point(262, 258)
        Me.TXT_V_8.Name = "TXT_V_8"
        Me.TXT_V_8.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_8.TabIndex = 8
        Me.CMBBOX_8.FormattingEnabled = True
        Me.CMBBOX_8.Location = New System.Drawing.Point(262, 258)
        Me.CMBBOX_8.Name = "CMBBOX_8"
        Me.CMBBOX_8.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_8.TabIndex = 8
        Me.LBL_V_9.Location = New System.Drawing.Point(6, 292)
        Me.LBL_V_9.Name = "LBL_V_9"
        Me.LBL_V_9.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_9.Location = New System.Drawing.Point(262, 289)
        Me.TXT_V_9.Name = "TXT_V_9"
        Me.TXT_V_9.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_9.TabIndex = 9
        Me.CMBBOX_9.FormattingEnabled = True
        Me.CMBBOX_9.Location = New System.Drawing.Point(262, 289)
        Me.CMBBOX_9.Name = "CMBBOX_9"
        Me.CMBBOX_9.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_9.TabIndex = 9
        Me.LBL_V_10.Location = New System.Drawing.Point(6, 323)
        Me.LBL_V_10.Name = "LBL_V_10"
        Me.LBL_V_10.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_10.Location = New System.Drawing.Point(262, 320)
        Me.TXT_V_10.Name = "TXT_V_10"
        Me.TXT_V_10.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_10.TabIndex = 10
        Me.CMBBOX_10.FormattingEnabled = True
        Me.CMBBOX_10.Location = New System.Drawing.Point(262, 320)
        Me.CMBBOX_10.Name = "CMBBOX_10"
        Me.CMBBOX_10.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_10.TabIndex = 10
        Me.LBL_V_11.Location = New System.Drawing.Point(6, 354)
        Me.LBL_V_11.Name = "LBL_V_11"
        Me.LBL_V_11.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_11.Location = New System.Drawing.Point(262, 351)
        Me.TXT_V_11.Name = "TXT_V_11"
        Me.TXT_V_11.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_11.TabIndex = 11
        Me.CMBBOX_11.FormattingEnabled = True
        Me.CMBBOX_11.Location = New System.Drawing.Point(262, 351)
        Me.CMBBOX_11.Name = "CMBBOX_11"
        Me.CMBBOX_11.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_11.TabIndex = 11
        Me.LBL_V_12.Location = New System.Drawing.Point(6, 385)
        Me.LBL_V_12.Name = "LBL_V_12"
        Me.LBL_V_12.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_12.Location = New System.Drawing.Point(262, 382)
        Me.TXT_V_12.Name = "TXT_V_12"
        Me.TXT_V_12.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_12.TabIndex = 12
        Me.CMBBOX_12.FormattingEnabled = True
        Me.CMBBOX_12.Location = New System.Drawing.Point(262, 382)
        Me.CMBBOX_12.Name = "CMBBOX_12"
        Me.CMBBOX_12.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_12.TabIndex = 12
        Me.LBL_V_13.Location = New System.Drawing.Point(6, 416)
        Me.LBL_V_13.Name = "LBL_V_13"
        Me.LBL_V_13.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_13.Location = New System.Drawing.Point(262, 413)
        Me.TXT_V_13.Name = "TXT_V_13"
        Me.TXT_V_13.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_13.TabIndex = 13
        Me.CMBBOX_13.FormattingEnabled = True
        Me.CMBBOX_13.Location = New System.Drawing.Point(262, 413)
        Me.CMBBOX_13.Name = "CMBBOX_13"
        Me.CMBBOX_13.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_13.TabIndex = 13
        Me.LBL_V_14.Location = New System.Drawing.Point(6, 447)
        Me.LBL_V_14.Name = "LBL_V_14"
        Me.LBL_V_14.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_14.Location = New System.Drawing.Point(262, 444)
        Me.TXT_V_14.Name = "TXT_V_14"
        Me.TXT_V_14.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_14.TabIndex = 14
        Me.CMBBOX_14.FormattingEnabled = True
        Me.CMBBOX_14.Location = New System.Drawing.Point(262, 444)
        Me.CMBBOX_14.Name = "CMBBOX_14"
        Me.CMBBOX_14.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_14.TabIndex = 14
        Me.LBL_V_15.Location = New System.Drawing.Point(6, 478)
        Me.LBL_V_15.Name = "LBL_V_15"
        Me.LBL_V_15.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_15.Location = New System.Drawing.Point(262, 475)
        Me.TXT_V_15.Name = "TXT_V_15"
        Me.TXT_V_15.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_15.TabIndex = 15
        Me.CMBBOX_15.FormattingEnabled = True
        Me.CMBBOX_15.Location = New System.Drawing.Point(262, 475)
        Me.CMBBOX_15.Name = "CMBBOX_15"
        Me.CMBBOX_15.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_15.TabIndex = 15
        Me.LBL_V_16.Location = New System.Drawing.Point(6, 509)
        Me.LBL_V_16.Name = "LBL_V_16"
        Me.LBL_V_16.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_16.Location = New System.Drawing.Point(262, 506)
        Me.TXT_V_16.Name = "TXT_V_16"
        Me.TXT_V_16.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_16.TabIndex = 16
        Me.CMBBOX_16.FormattingEnabled = True
        Me.CMBBOX_16.Location = New System.Drawing.Point(262, 506)
        Me.CMBBOX_16.Name = "CMBBOX_16"
        Me.CMBBOX_16.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_16.TabIndex = 16
        Me.LBL_V_17.Location = New System.Drawing.Point(496, 13)
        Me.LBL_V_17.Name = "LBL_V_17"
        Me.LBL_V_17.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_17.Location = New System.Drawing.Point(752, 10)
        Me.TXT_V_17.Name = "TXT_V_17"
        Me.TXT_V_17.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_17.TabIndex = 17
        Me.CMBBOX_17.FormattingEnabled = True
        Me.CMBBOX_17.Location = New System.Drawing.Point(752, 10)
        Me.CMBBOX_17.Name = "CMBBOX_17"
        Me.CMBBOX_17.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_17.TabIndex = 17
        Me.LBL_V_18.Location = New System.Drawing.Point(496, 44)
        Me.LBL_V_18.Name = "LBL_V_18"
        Me.LBL_V_18.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_18.Location = New System.Drawing.Point(752, 41)
        Me.TXT_V_18.Name = "TXT_V_18"
        Me.TXT_V_18.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_18.TabIndex = 18
        Me.CMBBOX_18.FormattingEnabled = True
        Me.CMBBOX_18.Location = New System.Drawing.Point(752, 41)
        Me.CMBBOX_18.Name = "CMBBOX_18"
        Me.CMBBOX_18.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_18.TabIndex = 18
        Me.LBL_V_19.Location = New System.Drawing.Point(496, 75)
        Me.LBL_V_19.Name = "LBL_V_19"
        Me.LBL_V_19.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_19.Location = New System.Drawing.Point(752, 72)
        Me.TXT_V_19.Name = "TXT_V_19"
        Me.TXT_V_19.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_19.TabIndex = 19
        Me.CMBBOX_19.FormattingEnabled = True
        Me.CMBBOX_19.Location = New System.Drawing.Point(752, 72)
        Me.CMBBOX_19.Name = "CMBBOX_19"
        Me.CMBBOX_19.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_19.TabIndex = 19
        Me.LBL_V_20.Location = New System.Drawing.Point(496, 106)
        Me.LBL_V_20.Name = "LBL_V_20"
        Me.LBL_V_20.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_20.Location = New System.Drawing.Point(752, 103)
        Me.TXT_V_20.Name = "TXT_V_20"
        Me.TXT_V_20.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_20.TabIndex = 20
        Me.CMBBOX_20.FormattingEnabled = True
        Me.CMBBOX_20.Location = New System.Drawing.Point(752, 103)
        Me.CMBBOX_20.Name = "CMBBOX_20"
        Me.CMBBOX_20.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_20.TabIndex = 20
        Me.LBL_V_21.Location = New System.Drawing.Point(496, 137)
        Me.LBL_V_21.Name = "LBL_V_21"
        Me.LBL_V_21.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_21.Location = New System.Drawing.Point(752, 134)
        Me.TXT_V_21.Name = "TXT_V_21"
        Me.TXT_V_21.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_21.TabIndex = 21
        Me.CMBBOX_21.FormattingEnabled = True
        Me.CMBBOX_21.Location = New System.Drawing.Point(752, 134)
        Me.CMBBOX_21.Name = "CMBBOX_21"
        Me.CMBBOX_21.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_21.TabIndex = 21
        Me.LBL_V_22.Location = New System.Drawing.Point(496, 168)
        Me.LBL_V_22.Name = "LBL_V_22"
        Me.LBL_V_22.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_22.Location = New System.Drawing.Point(752, 165)
        Me.TXT_V_22.Name = "TXT_V_22"
        Me.TXT_V_22.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_22.TabIndex = 22
        Me.CMBBOX_22.FormattingEnabled = True
        Me.CMBBOX_22.Location = New System.Drawing.Point(752, 165)
        Me.CMBBOX_22.Name = "CMBBOX_22"
        Me.CMBBOX_22.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_22.TabIndex = 22
        Me.LBL_V_23.Location = New System.Drawing.Point(496, 199)
        Me.LBL_V_23.Name = "LBL_V_23"
        Me.LBL_V_23.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_23.Location = New System.Drawing.Point(752, 196)
        Me.TXT_V_23.Name = "TXT_V_23"
        Me.TXT_V_23.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_23.TabIndex = 23
        Me.CMBBOX_23.FormattingEnabled = True
        Me.CMBBOX_23.Location = New System.Drawing.Point(752, 196)
        Me.CMBBOX_23.Name = "CMBBOX_23"
        Me.CMBBOX_23.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_23.TabIndex = 23
        Me.LBL_V_24.Location = New System.Drawing.Point(496, 230)
        Me.LBL_V_24.Name = "LBL_V_24"
        Me.LBL_V_24.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_24.Location = New System.Drawing.Point(752, 227)
        Me.TXT_V_24.Name = "TXT_V_24"
        Me.TXT_V_24.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_24.TabIndex = 24
        Me.CMBBOX_24.FormattingEnabled = True
        Me.CMBBOX_24.Location = New System.Drawing.Point(752, 227)
        Me.CMBBOX_24.Name = "CMBBOX_24"
        Me.CMBBOX_24.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_24.TabIndex = 24
        Me.LBL_V_25.Location = New System.Drawing.Point(496, 261)
        Me.LBL_V_25.Name = "LBL_V_25"
        Me.LBL_V_25.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_25.Location = New System.Drawing.Point(752, 258)
        Me.TXT_V_25.Name = "TXT_V_25"
        Me.TXT_V_25.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_25.TabIndex = 25
        Me.CMBBOX_25.FormattingEnabled = True
        Me.CMBBOX_25.Location = New System.Drawing.Point(752, 258)
        Me.CMBBOX_25.Name = "CMBBOX_25"
        Me.CMBBOX_25.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_25.TabIndex = 25
        Me.LBL_V_26.Location = New System.Drawing.Point(496, 292)
        Me.LBL_V_26.Name = "LBL_V_26"
        Me.LBL_V_26.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_26.Location = New System.Drawing.Point(752, 289)
        Me.TXT_V_26.Name = "TXT_V_26"
        Me.TXT_V_26.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_26.TabIndex = 26
        Me.CMBBOX_26.FormattingEnabled = True
        Me.CMBBOX_26.Location = New System.Drawing.Point(752, 289)
        Me.CMBBOX_26.Name = "CMBBOX_26"
        Me.CMBBOX_26.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_26.TabIndex = 26
        Me.LBL_V_27.Location = New System.Drawing.Point(496, 323)
        Me.LBL_V_27.Name = "LBL_V_27"
        Me.LBL_V_27.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_27.Location = New System.Drawing.Point(752, 320)
        Me.TXT_V_27.Name = "TXT_V_27"
        Me.TXT_V_27.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_27.TabIndex = 27
        Me.CMBBOX_27.FormattingEnabled = True
        Me.CMBBOX_27.Location = New System.Drawing.Point(752, 320)
        Me.CMBBOX_27.Name = "CMBBOX_27"
        Me.CMBBOX_27.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_27.TabIndex = 27
        Me.LBL_V_28.Location = New System.Drawing.Point(496, 354)
        Me.LBL_V_28.Name = "LBL_V_28"
        Me.LBL_V_28.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_28.Location = New System.Drawing.Point(752, 351)
        Me.TXT_V_28.Name = "TXT_V_28"
        Me.TXT_V_28.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_28.TabIndex = 28
        Me.CMBBOX_28.FormattingEnabled = True
        Me.CMBBOX_28.Location = New System.Drawing.Point(752, 351)
        Me.CMBBOX_28.Name = "CMBBOX_28"
        Me.CMBBOX_28.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_28.TabIndex = 28
        Me.LBL_V_29.Location = New System.Drawing.Point(496, 385)
        Me.LBL_V_29.Name = "LBL_V_29"
        Me.LBL_V_29.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_29.Location = New System.Drawing.Point(752, 382)
        Me.TXT_V_29.Name = "TXT_V_29"
        Me.TXT_V_29.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_29.TabIndex = 29
        Me.CMBBOX_29.FormattingEnabled = True
        Me.CMBBOX_29.Location = New System.Drawing.Point(752, 382)
        Me.CMBBOX_29.Name = "CMBBOX_29"
        Me.CMBBOX_29.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_29.TabIndex = 29
        Me.LBL_V_30.Location = New System.Drawing.Point(496, 416)
        Me.LBL_V_30.Name = "LBL_V_30"
        Me.LBL_V_30.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_30.Location = New System.Drawing.Point(752, 413)
        Me.TXT_V_30.Name = "TXT_V_30"
        Me.TXT_V_30.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_30.TabIndex = 30
        Me.CMBBOX_30.FormattingEnabled = True
        Me.CMBBOX_30.Location = New System.Drawing.Point(752, 413)
        Me.CMBBOX_30.Name = "CMBBOX_30"
        Me.CMBBOX_30.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_30.TabIndex = 30
        Me.LBL_V_31.Location = New System.Drawing.Point(496, 447)
        Me.LBL_V_31.Name = "LBL_V_31"
        Me.LBL_V_31.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_31.Location = New System.Drawing.Point(752, 444)
        Me.TXT_V_31.Name = "TXT_V_31"
        Me.TXT_V_31.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_31.TabIndex = 31
        Me.CMBBOX_31.FormattingEnabled = True
        Me.CMBBOX_31.Location = New System.Drawing.Point(752, 444)
        Me.CMBBOX_31.Name = "CMBBOX_31"
        Me.CMBBOX_31.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_31.TabIndex = 31
        Me.LBL_V_32.Location = New System.Drawing.Point(496, 478)
        Me.LBL_V_32.Name = "LBL_V_32"
        Me.LBL_V_32.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_32.Location = New System.Drawing.Point(752, 475)
        Me.TXT_V_32.Name = "TXT_V_32"
        Me.TXT_V_32.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_32.TabIndex = 32
        Me.CMBBOX_32.FormattingEnabled = True
        Me.CMBBOX_32.Location = New System.Drawing.Point(752, 475)
        Me.CMBBOX_32.Name = "CMBBOX_32"
        Me.CMBBOX_32.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_32.TabIndex = 32
        Me.LBL_V_33.Location = New System.Drawing.Point(496, 509)
        Me.LBL_V_33.Name = "LBL_V_33"
        Me.LBL_V_33.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_33.Location = New System.Drawing.Point(752, 506)
        Me.TXT_V_33.Name = "TXT_V_33"
        Me.TXT_V_33.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_33.TabIndex = 33
        Me.CMBBOX_33.FormattingEnabled = True
        Me.CMBBOX_33.Location = New System.Drawing.Point(752, 506)
        Me.CMBBOX_33.Name = "CMBBOX_33"
        Me.CMBBOX_33.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_33.TabIndex = 33
        Me.LBL_V_34.Location = New System.Drawing.Point(6, 13)
        Me.LBL_V_34.Name = "LBL_V_34"
        Me.LBL_V_34.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_34.Location = New System.Drawing.Point(262, 10)
        Me.TXT_V_34.Name = "TXT_V_34"
        Me.TXT_V_34.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_34.TabIndex = 34
        Me.CMBBOX_34.FormattingEnabled = True
        Me.CMBBOX_34.Location = New System.Drawing.Point(262, 10)
        Me.CMBBOX_34.Name = "CMBBOX_34"
        Me.CMBBOX_34.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_34.TabIndex = 34
        Me.LBL_V_35.Location = New System.Drawing.Point(6, 44)
        Me.LBL_V_35.Name = "LBL_V_35"
        Me.LBL_V_35.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_35.Location = New System.Drawing.Point(262, 41)
        Me.TXT_V_35.Name = "TXT_V_35"
        Me.TXT_V_35.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_35.TabIndex = 35
        Me.CMBBOX_35.FormattingEnabled = True
        Me.CMBBOX_35.Location = New System.Drawing.Point(262, 41)
        Me.CMBBOX_35.Name = "CMBBOX_35"
        Me.CMBBOX_35.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_35.TabIndex = 35
        Me.LBL_V_36.Location = New System.Drawing.Point(6, 75)
        Me.LBL_V_36.Name = "LBL_V_36"
        Me.LBL_V_36.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_36.Location = New System.Drawing.Point(262, 72)
        Me.TXT_V_36.Name = "TXT_V_36"
        Me.TXT_V_36.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_36.TabIndex = 36
        Me.CMBBOX_36.FormattingEnabled = True
        Me.CMBBOX_36.Location = New System.Drawing.Point(262, 72)
        Me.CMBBOX_36.Name = "CMBBOX_36"
        Me.CMBBOX_36.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_36.TabIndex = 36
        Me.LBL_V_37.Location = New System.Drawing.Point(6, 106)
        Me.LBL_V_37.Name = "LBL_V_37"
        Me.LBL_V_37.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_37.Location = New System.Drawing.Point(262, 103)
        Me.TXT_V_37.Name = "TXT_V_37"
        Me.TXT_V_37.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_37.TabIndex = 37
        Me.CMBBOX_37.FormattingEnabled = True
        Me.CMBBOX_37.Location = New System.Drawing.Point(262, 103)
        Me.CMBBOX_37.Name = "CMBBOX_37"
        Me.CMBBOX_37.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_37.TabIndex = 37
        Me.LBL_V_38.Location = New System.Drawing.Point(6, 137)
        Me.LBL_V_38.Name = "LBL_V_38"
        Me.LBL_V_38.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_38.Location = New System.Drawing.Point(262, 134)
        Me.TXT_V_38.Name = "TXT_V_38"
        Me.TXT_V_38.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_38.TabIndex = 38
        Me.CMBBOX_38.FormattingEnabled = True
        Me.CMBBOX_38.Location = New System.Drawing.Point(262, 134)
        Me.CMBBOX_38.Name = "CMBBOX_38"
        Me.CMBBOX_38.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_38.TabIndex = 38
        Me.LBL_V_39.Location = New System.Drawing.Point(6, 168)
        Me.LBL_V_39.Name = "LBL_V_39"
        Me.LBL_V_39.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_39.Location = New System.Drawing.Point(262, 165)
        Me.TXT_V_39.Name = "TXT_V_39"
        Me.TXT_V_39.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_39.TabIndex = 39
        Me.CMBBOX_39.FormattingEnabled = True
        Me.CMBBOX_39.Location = New System.Drawing.Point(262, 165)
        Me.CMBBOX_39.Name = "CMBBOX_39"
        Me.CMBBOX_39.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_39.TabIndex = 39
        Me.LBL_V_40.Location = New System.Drawing.Point(6, 199)
        Me.LBL_V_40.Name = "LBL_V_40"
        Me.LBL_V_40.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_40.Location = New System.Drawing.Point(262, 196)
        Me.TXT_V_40.Name = "TXT_V_40"
        Me.TXT_V_40.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_40.TabIndex = 40
        Me.CMBBOX_40.FormattingEnabled = True
        Me.CMBBOX_40.Location = New System.Drawing.Point(262, 196)
        Me.CMBBOX_40.Name = "CMBBOX_40"
        Me.CMBBOX_40.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_40.TabIndex = 40
        Me.LBL_V_41.Location = New System.Drawing.Point(6, 230)
        Me.LBL_V_41.Name = "LBL_V_41"
        Me.LBL_V_41.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_41.Location = New System.Drawing.Point(262, 227)
        Me.TXT_V_41.Name = "TXT_V_41"
        Me.TXT_V_41.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_41.TabIndex = 41
        Me.CMBBOX_41.FormattingEnabled = True
        Me.CMBBOX_41.Location = New System.Drawing.Point(262, 227)
        Me.CMBBOX_41.Name = "CMBBOX_41"
        Me.CMBBOX_41.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_41.TabIndex = 41
        Me.LBL_V_42.Location = New System.Drawing.Point(6, 261)
        Me.LBL_V_42.Name = "LBL_V_42"
        Me.LBL_V_42.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_42.Location = New System.Drawing.Point(262, 258)
        Me.TXT_V_42.Name = "TXT_V_42"
        Me.TXT_V_42.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_42.TabIndex = 42
        Me.CMBBOX_42.FormattingEnabled = True
        Me.CMBBOX_42.Location = New System.Drawing.Point(262, 258)
        Me.CMBBOX_42.Name = "CMBBOX_42"
        Me.CMBBOX_42.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_42.TabIndex = 42
        Me.LBL_V_43.Location = New System.Drawing.Point(6, 292)
        Me.LBL_V_43.Name = "LBL_V_43"
        Me.LBL_V_43.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_43.Location = New System.Drawing.Point(262, 289)
        Me.TXT_V_43.Name = "TXT_V_43"
        Me.TXT_V_43.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_43.TabIndex = 43
        Me.CMBBOX_43.FormattingEnabled = True
        Me.CMBBOX_43.Location = New System.Drawing.Point(262, 289)
        Me.CMBBOX_43.Name = "CMBBOX_43"
        Me.CMBBOX_43.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_43.TabIndex = 43
        Me.LBL_V_44.Location = New System.Drawing.Point(6, 323)
        Me.LBL_V_44.Name = "LBL_V_44"
        Me.LBL_V_44.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_44.Location = New System.Drawing.Point(262, 320)
        Me.TXT_V_44.Name = "TXT_V_44"
        Me.TXT_V_44.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_44.TabIndex = 44
        Me.CMBBOX_44.FormattingEnabled = True
        Me.CMBBOX_44.Location = New System.Drawing.Point(262, 320)
        Me.CMBBOX_44.Name = "CMBBOX_44"
        Me.CMBBOX_44.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_44.TabIndex = 44
        Me.LBL_V_45.Location = New System.Drawing.Point(6, 354)
        Me.LBL_V_45.Name = "LBL_V_45"
        Me.LBL_V_45.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_45.Location = New System.Drawing.Point(262, 351)
        Me.TXT_V_45.Name = "TXT_V_45"
        Me.TXT_V_45.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_45.TabIndex = 45
        Me.CMBBOX_45.FormattingEnabled = True
        Me.CMBBOX_45.Location = New System.Drawing.Point(262, 351)
        Me.CMBBOX_45.Name = "CMBBOX_45"
        Me.CMBBOX_45.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_45.TabIndex = 45
        Me.LBL_V_46.Location = New System.Drawing.Point(6, 385)
        Me.LBL_V_46.Name = "LBL_V_46"
        Me.LBL_V_46.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_46.Location = New System.Drawing.Point(262, 382)
        Me.TXT_V_46.Name = "TXT_V_46"
        Me.TXT_V_46.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_46.TabIndex = 46
        Me.CMBBOX_46.FormattingEnabled = True
        Me.CMBBOX_46.Location = New System.Drawing.Point(262, 382)
        Me.CMBBOX_46.Name = "CMBBOX_46"
        Me.CMBBOX_46.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_46.TabIndex = 46
        Me.LBL_V_47.Location = New System.Drawing.Point(6, 416)
        Me.LBL_V_47.Name = "LBL_V_47"
        Me.LBL_V_47.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_47.Location = New System.Drawing.Point(262, 413)
        Me.TXT_V_47.Name = "TXT_V_47"
        Me.TXT_V_47.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_47.TabIndex = 47
        Me.CMBBOX_47.FormattingEnabled = True
        Me.CMBBOX_47.Location = New System.Drawing.Point(262, 413)
        Me.CMBBOX_47.Name = "CMBBOX_47"
        Me.CMBBOX_47.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_47.TabIndex = 47
        Me.LBL_V_48.Location = New System.Drawing.Point(6, 447)
        Me.LBL_V_48.Name = "LBL_V_48"
        Me.LBL_V_48.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_48.Location = New System.Drawing.Point(262, 444)
        Me.TXT_V_48.Name = "TXT_V_48"
        Me.TXT_V_48.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_48.TabIndex = 48
        Me.CMBBOX_48.FormattingEnabled = True
        Me.CMBBOX_48.Location = New System.Drawing.Point(262, 444)
        Me.CMBBOX_48.Name = "CMBBOX_48"
        Me.CMBBOX_48.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_48.TabIndex = 48
        Me.LBL_V_49.Location = New System.Drawing.Point(6, 478)
        Me.LBL_V_49.Name = "LBL_V_49"
        Me.LBL_V_49.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_49.Location = New System.Drawing.Point(262, 475)
        Me.TXT_V_49.Name = "TXT_V_49"
        Me.TXT_V_49.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_49.TabIndex = 49
        Me.CMBBOX_49.FormattingEnabled = True
        Me.CMBBOX_49.Location = New System.Drawing.Point(262, 475)
        Me.CMBBOX_49.Name = "CMBBOX_49"
        Me.CMBBOX_49.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_49.TabIndex = 49
        Me.LBL_V_50.Location = New System.Drawing.Point(6, 509)
        Me.LBL_V_50.Name = "LBL_V_50"
        Me.LBL_V_50.Size = New System.Drawing.Size(250, 20)
        Me.TXT_V_50.Location = New System.Drawing.Point(262, 506)
        Me.TXT_V_50.Name = "TXT_V_50"
        Me.TXT_V_50.Size = New System.Drawing.Size(220, 20)
        Me.TXT_V_50.TabIndex = 50
        Me.CMBBOX_50.FormattingEnabled = True
        Me.CMBBOX_50.Location = New System.Drawing.Point(262, 506)
        Me.CMBBOX_50.Name = "CMBBOX_50"
        Me.CMBBOX_50.Size = New System.Drawing.Size(220, 21)
        Me.CMBBOX_50.TabIndex = 50
        Me.LBL_250.Location = New System.Drawing.Point(6, 13)
        Me.LBL_250.Name = "LBL_250"
        Me.LBL_250.Size = New System.Drawing.Size(390, 20)
        Me.TXT_250.Location = New System.Drawing.Point(402, 10)
        Me.TXT_250.Name = "TXT_250"
        Me.TXT_250.Size = New System.Drawing.Size(80, 20)
        Me.TXT_250.TabIndex = 250
        Me.LBL_251.Location = New System.Drawing.Point(6, 44)
        Me.LBL_251.Name = "LBL_251"
        Me.LBL_251.Size = New System.Drawing.Size(390, 20)
        Me.TXT_251.Location = New System.Drawing.Point(402, 41)
        Me.TXT_251.Name = "TXT_251"
        Me.TXT_251.Size = New System.Drawing.Size(80, 20)
        Me.TXT_251.TabIndex = 251
        Me.LBL_252.Location = New System.Drawing.Point(6, 75)
        Me.LBL_252.Name = "LBL_252"
        Me.LBL_252.Size = New System.Drawing.Size(390, 20)
        Me.TXT_252.Location = New System.Drawing.Point(402, 72)
        Me.TXT_252.Name = "TXT_252"
        Me.TXT_252.Size = New System.Drawing.Size(80, 20)
        Me.TXT_252.TabIndex = 252
        Me.LBL_253.Location = New System.Drawing.Point(6, 106)
        Me.LBL_253.Name = "LBL_253"
        Me.LBL_253.Size = New System.Drawing.Size(390, 20)
        Me.TXT_253.Location = New System.Drawing.Point(402, 103)
        Me.TXT_253.Name = "TXT_253"
        Me.TXT_253.Size = New System.Drawing.Size(80, 20)
        Me.TXT_253.TabIndex = 253
        Me.LBL_254.Location = New System.Drawing.Point(6, 137)
        Me.LBL_254.Name = "LBL_254"
        Me.LBL_254.Size = New System.Drawing.Size(390, 20)
        Me.TXT_254.Location = New System.Drawing.Point(402, 134)
        Me.TXT_254.Name = "TXT_254"
        Me.TXT_254.Size = New System.Drawing.Size(80, 20)
        Me.TXT_254.TabIndex = 254
        Me.LBL_255.Location = New System.Drawing.Point(6, 168)
        Me.LBL_255.Name = "LBL_255"
        Me.LBL_255.Size = New System.Drawing.Size(390, 20)
        Me.TXT_255.Location = New System.Drawing.Point(402, 165)
        Me.TXT_255.Name = "TXT_255"
        Me.TXT_255.Size = New System.Drawing.Size(80, 20)
        Me.TXT_255.TabIndex = 255
        Me.LBL_256.Location = New System.Drawing.Point(6, 199)
        Me.LBL_256.Name = "LBL_256"
        Me.LBL_256.Size = New System.Drawing.Size(390, 20)
        Me.TXT_256.Location = New System.Drawing.Point(402, 196)
        Me.TXT_256.Name = "TXT_256"
        Me.TXT_256.Size = New System.Drawing.Size(80, 20)
        Me.TXT_256.TabIndex = 256
        Me.LBL_257.Location = New System.Drawing.Point(6, 230)
        Me.LBL_257.Name = "LBL_257"
        Me.LBL_257.Size = New System.Drawing.Size(390, 20)
        Me.TXT_257.Location = New System.Drawing.Point(402, 227)
        Me.TXT_257.Name = "TXT_257"
        Me.TXT_257.Size = New System.Drawing.Size(80, 20)
        Me.TXT_257.TabIndex = 257
        Me.LBL_258.Location = New System.Drawing.Point(6, 261)
        Me.LBL_258.Name = "LBL_258"
        Me.LBL_258.Size = New System.Drawing.Size(390, 20)
        Me.TXT_258.Location = New System.Drawing.Point(402, 258)
        Me.TXT_258.Name = "TXT_258"
        Me.TXT_258.Size = New System.Drawing.Size(80, 20)
        Me.TXT_258.TabIndex = 258
        Me.LBL_259.Location = New System.Drawing.Point(6, 292)
        Me.LBL_259.Name = "LBL_259"
        Me.LBL_259.Size = New System.Drawing.Size(390, 20)
        Me.TXT_259.Location = New System.Drawing.Point(402, 289)
        Me.TXT_259.Name = "TXT_259"
        Me.TXT_259.Size = New System.Drawing.Size(80, 20)
        Me.TXT_259.TabIndex = 259
        Me.LBL_260.Location = New System.Drawing.Point(6, 323)
        Me.LBL_260.Name = "LBL_260"
        Me.LBL_260.Size = New System.Drawing.Size(390, 20)
        Me.TXT_260.Location = New System.Drawing.Point(402, 320)
        Me.TXT_260.Name = "TXT_260"
        Me.TXT_260.Size = New System.Drawing.Size(80, 20)
        Me.TXT_260.TabIndex = 260
        Me.LBL_261.Location = New System.Drawing.Point(6, 354)
        Me.LBL_261.Name = "LBL_261"
        Me.LBL_261.Size = New System.Drawing.Size(390, 20)
        Me.TXT_261.Location = New System.Drawing.Point(402, 351)
        Me.TXT_261.Name = "TXT_261"
        Me.TXT_261.Size = New System.Drawing.Size(80, 20)
        Me.TXT_261.TabIndex = 261
        Me.LBL_262.Location = New System.Drawing.Point(6, 385)
        Me.LBL_262.Name = "LBL_262"
        Me.LBL_262.Size = New System.Drawing.Size(390, 20)
        Me.TXT_262.Location = New System.Drawing.Point(402, 382)
        Me.TXT_262.Name = "TXT_262"
        Me.TXT_262.Size = New System.Drawing.Size(80, 20)
        Me.TXT_262.TabIndex = 262
        Me.LBL_263.Location = New System.Drawing.Point(6, 416)
        Me.LBL_263.Name = "LBL_263"
        Me.LBL_263.Size = New System.Drawing.Size(390, 20)
        Me.TXT_263.Location = New System.Drawing.Point(402, 413)
        Me.TXT_263.Name = "TXT_263"
        Me.TXT_263.Size = New System.Drawing.Size(80, 20)
        Me.TXT_263.TabIndex = 263
        Me.LBL_264.Location = New System.Drawing.Point(6, 447)
        Me.LBL_264.Name = "LBL_264"
        Me.LBL_264.Size = New System.Drawing.Size(390, 20)
        Me.TXT_264.Location = New System.Drawing.Point(402, 444)
        Me.TXT_264.Name = "TXT_264"
        Me.TXT_264.Size = New System.Drawing.Size(80, 20)
        Me.TXT_264.TabIndex = 264
        Me.LBL_265.Location = New System.Drawing.Point(6, 478)
        Me.LBL_265.Name = "LBL_265"
        Me.LBL_265.Size = New System.Drawing.Size(390, 20)
        Me.TXT_265.Location = New System.Drawing.Point(402, 475)
        Me.TXT_265.Name = "TXT_265"
        Me.TXT_265.Size = New System.Drawing.Size(80, 20)
        Me.TXT_265.TabIndex = 265
        Me.LBL_266.Location = New System.Drawing.Point(6, 509)
        Me.LBL_266.Name = "LBL_266"
        Me.LBL_266.Size = New System.Drawing.Size(390, 20)
        Me.TXT_266.Location = New System.Drawing.Point(402, 506)
        Me.TXT_266.Name = "TXT_266"
        Me.TXT_266.Size = New System.Drawing.Size(80, 20)
        Me.TXT_266.TabIndex = 266
        Me.LBL_267.Location = New System.Drawing.Point(496, 13)
        Me.LBL_267.Name = "LBL_267"
        Me.LBL_267.Size = New System.Drawing.Size(390, 20)
        Me.TXT_267.Location = New System.Drawing.Point(892, 10)
        Me.TXT_267.Name = "TXT_267"
        Me.TXT_267.Size = New System.Drawing.Size(80, 20)
        Me.TXT_267.TabIndex = 267
        Me.LBL_268.Location = New System.Drawing.Point(496, 44)
        Me.LBL_268.Name = "LBL_268"
        Me.LBL_268.Size = New System.Drawing.Size(390, 20)
        Me.TXT_268.Location = New System.Drawing.Point(892, 41)
        Me.TXT_268.Name = "TXT_268"
        Me.TXT_268.Size = New System.Drawing.Size(80, 20)
        Me.TXT_268.TabIndex = 268
        Me.LBL_269.Location = New System.Drawing.Point(496, 75)
        Me.LBL_269.Name = "LBL_269"
        Me.LBL_269.Size = New System.Drawing.Size(390, 20)
        Me.TXT_269.Location = New System.Drawing.Point(892, 72)
        Me.TXT_269.Name = "TXT_269"
        Me.TXT_269.Size = New System.Drawing.Size(80, 20)
        Me.TXT_269.TabIndex = 269
        Me.LBL_270.Location = New System.Drawing.Point(496, 106)
        Me.LBL_270.Name = "LBL_270"
        Me.LBL_270.Size = New System.Drawing.Size(390, 20)
        Me.TXT_270.Location = New System.Drawing.Point(892, 103)
        Me.TXT_270.Name = "TXT_270"
        Me.TXT_270.Size = New System.Drawing.Size(80, 20)
        Me.TXT_270.TabIndex = 270
        Me.LBL_271.Location = New System.Drawing.Point(496, 137)
        Me.LBL_271.Name = "LBL_271"
        Me.LBL_271.Size = New System.Drawing.Size(390, 20)
        Me.TXT_271.Location = New System.Drawing.Point(892, 134)
        Me.TXT_271.Name = "TXT_271"
        Me.TXT_271.Size = New System.Drawing.Size(80, 20)
        Me.TXT_271.TabIndex = 271
        Me.LBL_272.Location = New System.Drawing.Point(496, 168)
        Me.LBL_272.Name = "LBL_272"
        Me.LBL_272.Size = New System.Drawing.Size(390, 20)
        Me.TXT_272.Location = New System.Drawing.Point(892, 165)
        Me.TXT_272.Name = "TXT_272"
        Me.TXT_272.Size = New System.Drawing.Size(80, 20)
        Me.TXT_272.TabIndex = 272
        Me.LBL_273.Location = New System.Drawing.Point(496, 199)
        Me.LBL_273.Name = "LBL_273"
        Me.LBL_273.Size = New System.Drawing.Size(390, 20)
        Me.TXT_273.Location = New System.Drawing.Point(892, 196)
        Me.TXT_273.Name = "TXT_273"
        Me.TXT_273.Size = New System.Drawing.Size(80, 20)
        Me.TXT_273.TabIndex = 273
        Me.LBL_274.Location = New System.Drawing.Point(496, 230)
        Me.LBL_274.Name = "LBL_274"
        Me.LBL_274.Size = New System.Drawing.Size(390, 20)
        Me.TXT_274.Location = New System.Drawing.Point(892, 227)
        Me.TXT_274.Name = "TXT_274"
        Me.TXT_274.Size = New System.Drawing.Size(80, 20)
        Me.TXT_274.TabIndex = 274
        Me.LBL_275.Location = New System.Drawing.Point(496, 261)
        Me.LBL_275.Name = "LBL_275"
        Me.LBL_275.Size = New System.Drawing.Size(390, 20)
        Me.TXT_275.Location = New System.Drawing.Point(892, 258)
        Me.TXT_275.Name = "TXT_275"
        Me.TXT_275.Size = New System.Drawing.Size(80, 20)
        Me.TXT_275.TabIndex = 275
        Me.LBL_276.Location = New System.Drawing.Point(496, 292)
        Me.LBL_276.Name = "LBL_276"
        Me.LBL_276.Size = New System.Drawing.Size(390, 20)
        Me.TXT_276.Location = New System.Drawing.Point(892, 289)
        Me.TXT_276.Name = "TXT_276"
        Me.TXT_276.Size = New System.Drawing.Size(80, 20)
        Me.TXT_276.TabIndex = 276
        Me.LBL_277.Location = New System.Drawing.Point(496, 323)
        Me.LBL_277.Name = "LBL_277"
        Me.LBL_277.Size = New System.Drawing.Size(390, 20)
        Me.TXT_277.Location = New System.Drawing.Point(892, 320)
        Me.TXT_277.Name = "TXT_277"
        Me.TXT_277.Size = New System.Drawing.Size(80, 20)
        Me.TXT_277.TabIndex = 277
        Me.LBL_278.Location = New System.Drawing.Point(496, 354)
        Me.LBL_278.Name = "LBL_278"
        Me.LBL_278.Size = New System.Drawing.Size(390, 20)
        Me.TXT_278.Location = New System.Drawing.Point(892, 351)
        Me.TXT_278.Name = "TXT_278"
        Me.TXT_278.Size = New System.Drawing.Size(80, 20)
        Me.TXT_278.TabIndex = 278
        Me.LBL_279.Location = New System.Drawing.Point(496, 385)
        Me.LBL_279.Name = "LBL_279"
        Me.LBL_279.Size = New System.Drawing.Size(390, 20)
        Me.TXT_279.Location = New System.Drawing.Point(892, 382)
        Me.TXT_279.Name = "TXT_279"
        Me.TXT_279.Size = New System.Drawing.Size(80, 20)
        Me.TXT_279.TabIndex = 279
        Me.LBL_280.Location = New System.Drawing.Point(496, 416)
        Me.LBL_280.Name = "LBL_280"
        Me.LBL_280.Size = New System.Drawing.Size(390, 20)
        Me.TXT_280.Location = New System.Drawing.Point(892, 413)
        Me.TXT_280.Name = "TXT_280"
        Me.TXT_280.Size = New System.Drawing.Size(80, 20)
        Me.TXT_280.TabIndex = 280
        Me.LBL_281.Location = New System.Drawing.Point(496, 447)
        Me.LBL_281.Name = "LBL_281"
        Me.LBL_281.Size = New System.Drawing.Size(390, 20)
        Me.TXT_281.Location = New System.Drawing.Point(892, 444)
        Me.TXT_281.Name = "TXT_281"
        Me.TXT_281.Size = New System.Drawing.Size(80, 20)
        Me.TXT_281.TabIndex = 281
        Me.LBL_282.Location = New System.Drawing.Point(496, 478)
        Me.LBL_282.Name = "LBL_282"
        Me.LBL_282.Size = New System.Drawing.Size(390, 20)
        Me.TXT_282.Location = New System.Drawing.Point(892, 475)
        Me.TXT_282.Name = "TXT_282"
        Me.TXT_282.Size = New System.Drawing.Size(80, 20)
        Me.TXT_282.TabIndex = 282
        Me.LBL_283.Location = New System.Drawing.Point(496, 509)
        Me.LBL_283.Name = "LBL_283"
        Me.LBL_283.Size = New System.Drawing.Size(390, 20)
        Me.TXT_283.Location = New System.Drawing.Point(892, 506)
        Me.TXT_283.Name = "TXT_283"
        Me.TXT_283.Size = New System.Drawing.Size(80, 20)
        Me.TXT_283.TabIndex = 283
        Me.LBL_284.Location = New System.Drawing.Point(6, 13)
        Me.LBL_284.Name = "LBL_284"
        Me.LBL_284.Size = New System.Drawing.Size(390, 20)
        Me.TXT_284.Location = New System.Drawing.Point(402, 10)
        Me.TXT_284.Name = "TXT_284"
        Me.TXT_284.Size = New System.Drawing.Size(80, 20)
        Me.TXT_284.TabIndex = 284
        Me.LBL_285.Location = New System.Drawing.Point(6, 44)
        Me.LBL_285.Name = "LBL_285"
        Me.LBL_285.Size = New System.Drawing.Size(390, 20)
        Me.TXT_285.Location = New System.Drawing.Point(402, 41)
        Me.TXT_285.Name = "TXT_285"
        Me.TXT_285.Size = New System.Drawing.Size(80, 20)
        Me.TXT_285.TabIndex = 285
        Me.LBL_286.Location = New System.Drawing.Point(6, 75)
        Me.LBL_286.Name = "LBL_286"
        Me.LBL_286.Size = New System.Drawing.Size(390, 20)
        Me.TXT_286.Location = New System.Drawing.Point(402, 72)
        Me.TXT_286.Name = "TXT_286"
        Me.TXT_286.Size = New System.Drawing.Size(80, 20)
        Me.TXT_286.TabIndex = 286
        Me.LBL_287.Location = New System.Drawing.Point(6, 106)
        Me.LBL_287.Name = "LBL_287"
        Me.LBL_287.Size = New System.Drawing.Size(390, 20)
        Me.TXT_287.Location = New System.Drawing.Point(402, 103)
        Me.TXT_287.Name = "TXT_287"
        Me.TXT_287.Size = New System.Drawing.Size(80, 20)
        Me.TXT_287.TabIndex = 287
        Me.LBL_288.Location = New System.Drawing.Point(6, 137)
        Me.LBL_288.Name = "LBL_288"
        Me.LBL_288.Size = New System.Drawing.Size(390, 20)
        Me.TXT_288.Location = New System.Drawing.Point(402, 134)
        Me.TXT_288.Name = "TXT_288"
        Me.TXT_288.Size = New System.Drawing.Size(80, 20)
        Me.TXT_288.TabIndex = 288
        Me.LBL_289.Location = New System.Drawing.Point(6, 168)
        Me.LBL_289.Name = "LBL_289"
        Me.LBL_289.Size = New System.Drawing.Size(390, 20)
        Me.TXT_289.Location = New System.Drawing.Point(402, 165)
        Me.TXT_289.Name = "TXT_289"
        Me.TXT_289.Size = New System.Drawing.Size(80, 20)
        Me.TXT_289.TabIndex = 289
        Me.LBL_290.Location = New System.Drawing.Point(6, 199)
        Me.LBL_290.Name = "LBL_290"
        Me.LBL_290.Size = New System.Drawing.Size(390, 20)
        Me.TXT_290.Location = New System.Drawing.Point(402, 196)
        Me.TXT_290.Name = "TXT_290"
        Me.TXT_290.Size = New System.Drawing.Size(80, 20)
        Me.TXT_290.TabIndex = 290
        Me.LBL_291.Location = New System.Drawing.Point(6, 230)
        Me.LBL_291.Name = "LBL_291"
        Me.LBL_291.Size = New System.Drawing.Size(390, 20)
        Me.TXT_291.Location = New System.Drawing.Point(402, 227)
        Me.TXT_291.Name = "TXT_291"
        Me.TXT_291.Size = New System.Drawing.Size(80, 20)
        Me.TXT_291.TabIndex = 291
        Me.LBL_292.Location = New System.Drawing.Point(6, 261)
        Me.LBL_292.Name = "LBL_292"
        Me.LBL_292.Size = New System.Drawing.Size(390, 20)
        Me.TXT_292.Location = New System.Drawing.Point(402, 258)
        Me.TXT_292.Name = "TXT_292"
        Me.TXT_292.Size = New System.Drawing.Size(80, 20)
        Me.TXT_292.TabIndex = 292
        Me.LBL_293.Location = New System.Drawing.Point(6, 292)
        Me.LBL_293.Name = "LBL_293"
        Me.LBL_293.Size = New System.Drawing.Size(390, 20)
        Me.TXT_293.Location = New System.Drawing.Point(402, 289)
        Me.TXT_293.Name = "TXT_293"
        Me.TXT_293.Size = New System.Drawing.Size(80, 20)
        Me.TXT_293.TabIndex = 293
        Me.LBL_294.Location = New System.Drawing.Point(6, 323)
        Me.LBL_294.Name = "LBL_294"
        Me.LBL_294.Size = New System.Drawing.Size(390, 20)
        Me.TXT_294.Location = New System.Drawing.Point(402, 320)
        Me.TXT_294.Name = "TXT_294"
        Me.TXT_294.Size = New System.Drawing.Size(80, 20)
        Me.TXT_294.TabIndex = 294
        Me.LBL_295.Location = New System.Drawing.Point(6, 354)
        Me.LBL_295.Name = "LBL_295"
        Me.LBL_295.Size = New System.Drawing.Size(390, 20)
        Me.TXT_295.Location = New System.Drawing.Point(402, 351)
        Me.TXT_295.Name = "TXT_295"
        Me.TXT_295.Size = New System.Drawing.Size(80, 20)
        Me.TXT_295.TabIndex = 295
        Me.LBL_296.Location = New System.Drawing.Point(6, 385)
        Me.LBL_296.Name = "LBL_296"
        Me.LBL_296.Size = New System.Drawing.Size(390, 20)
        Me.TXT_296.Location = New System.Drawing.Point(402, 382)
        Me.TXT_296.Name = "TXT_296"
        Me.TXT_296.Size = New System.Drawing.Size(80, 20)
        Me.TXT_296.TabIndex = 296
        Me.LBL_297.Location = New System.Drawing.Point(6, 416)
        Me.LBL_297.Name = "LBL_297"
        Me.LBL_297.Size = New System.Drawing.Size(390, 20)
        Me.TXT_297.Location = New System.Drawing.Point(402, 413)
        Me.TXT_297.Name = "TXT_297"
        Me.TXT_297.Size = New System.Drawing.Size(80, 20)
        Me.TXT_297.TabIndex = 297
        Me.LBL_298.Location = New System.Drawing.Point(6, 447)
        Me.LBL_298.Name = "LBL_298"
        Me.LBL_298.Size = New System.Drawing.Size(390, 20)
        Me.TXT_298.Location = New System.Drawing.Point(402, 444)
        Me.TXT_298.Name = "TXT_298"
        Me.TXT_298.Size = New System.Drawing.Size(80, 20)
        Me.TXT_298.TabIndex = 298
        Me.LBL_299.Location = New System.Drawing.Point(6, 478)
        Me.LBL_299.Name = "LBL_299"
        Me.LBL_299.Size = New System.Drawing.Size(390, 20)
        Me.TXT_299.Location = New System.Drawing.Point(402, 475)
        Me.TXT_299.Name = "TXT_299"
        Me.TXT_299.Size = New System.Drawing.Size(80, 20)
        Me.TXT_299.TabIndex = 299
        Me.LBL_0.Location = New System.Drawing.Point(6, 13)
        Me.LBL_0.Name = "LBL_0"
        Me.LBL_0.Size = New System.Drawing.Size(390, 20)
        Me.TXT_0.Location = New System.Drawing.Point(402, 10)
        Me.TXT_0.Name = "TXT_0"
        Me.TXT_0.Size = New System.Drawing.Size(80, 20)
        Me.TXT_0.TabIndex = 0
        Me.LBL_1.Location = New System.Drawing.Point(6, 44)
        Me.LBL_1.Name = "LBL_1"
        Me.LBL_1.Size = New System.Drawing.Size(390, 20)
        Me.TXT_1.Location = New System.Drawing.Point(402, 41)
        Me.TXT_1.Name = "TXT_1"
        Me.TXT_1.Size = New System.Drawing.Size(80, 20)
        Me.TXT_1.TabIndex = 1
        Me.LBL_2.Location = New System.Drawing.Point(6, 75)
        Me.LBL_2.Name = "LBL_2"
        Me.LBL_2.Size = New System.Drawing.Size(390, 20)
        Me.TXT_2.Location = New System.Drawing.Point(402, 72)
        Me.TXT_2.Name = "TXT_2"
        Me.TXT_2.Size = New System.Drawing.Size(80, 20)
        Me.TXT_2.TabIndex = 2
        Me.LBL_3.Location = New System.Drawing.Point(6, 106)
        Me.LBL_3.Name = "LBL_3"
        Me.LBL_3.Size = New System.Drawing.Size(390, 20)
        Me.TXT_3.Location = New System.Drawing.Point(402, 103)
        Me.TXT_3.Name = "TXT_3"
        Me.TXT_3.Size = New System.Drawing.Size(80, 20)
        Me.TXT_3.TabIndex = 3
        Me.LBL_4.Location = New System.Drawing.Point(6, 137)
        Me.LBL_4.Name = "LBL_4"
        Me.LBL_4.Size = New System.Drawing.Size(390, 20)
        Me.TXT_4.Location = New System.Drawing.Point(402, 134)
        Me.TXT_4.Name = "TXT_4"
        Me.TXT_4.Size = New System.Drawing.Size(80, 20)
        Me.TXT_4.TabIndex = 4
        Me.LBL_5.Location = New System.Drawing.Point(6, 168)
        Me.LBL_5.Name = "LBL_5"
        Me.LBL_5.Size = New System.Drawing.Size(390, 20)
        Me.TXT_5.Location = New System.Drawing.Point(402, 165)
        Me.TXT_5.Name = "TXT_5"
        Me.TXT_5.Size = New System.Drawing.Size(80, 20)
        Me.TXT_5.TabIndex = 5
        Me.LBL_6.Location = New System.Drawing.Point(6, 199)
        Me.LBL_6.Name = "LBL_6"
        Me.LBL_6.Size = New System.Drawing.Size(390, 20)
        Me.TXT_6.Location = New System.Drawing.Point(402, 196)
        Me.TXT_6.Name = "TXT_6"
        Me.TXT_6.Size = New System.Drawing.Size(80, 20)
        Me.TXT_6.TabIndex = 6
        Me.LBL_7.Location = New System.Drawing.Point(6, 230)
        Me.LBL_7.Name = "LBL_7"
        Me.LBL_7.Size = New System.Drawing.Size(390, 20)
        Me.TXT_7.Location = New System.Drawing.Point(402, 227)
        Me.TXT_7.Name = "TXT_7"
        Me.TXT_7.Size = New System.Drawing.Size(80, 20)
        Me.TXT_7.TabIndex = 7
        Me.LBL_8.Location = New System.Drawing.Point(6, 261)
        Me.LBL_8.Name = "LBL_8"
        Me.LBL_8.Size = New System.Drawing.Size(390, 20)
        Me.TXT_8.Location = New System.Drawing.Point(402, 258)
        Me.TXT_8.Name = "TXT_8"
        Me.TXT_8.Size = New System.Drawing.Size(80, 20)
        Me.TXT_8.TabIndex = 8
        Me.LBL_9.Location = New System.Drawing.Point(6, 292)
        Me.LBL_9.Name = "LBL_9"
        Me.LBL_9.Size = New System.Drawing.Size(390, 20)
        Me.TXT_9.Location = New System.Drawing.Point(402, 289)
        Me.TXT_9.Name = "TXT_9"
        Me.TXT_9.Size = New System.Drawing.Size(80, 20)
        Me.TXT_9.TabIndex = 9
        Me.LBL_10.Location = New System.Drawing.Point(6, 323)
        Me.LBL_10.Name = "LBL_10"
        Me.LBL_10.Size = New System.Drawing.Size(390, 20)
        Me.TXT_10.Location = New System.Drawing.Point(402, 320)
        Me.TXT_10.Name = "TXT_10"
        Me.TXT_10.Size = New System.Drawing.Size(80, 20)
        Me.TXT_10.TabIndex = 10
        Me.LBL_11.Location = New System.Drawing.Point(6, 354)
        Me.LBL_11.Name = "LBL_11"
        Me.LBL_11.Size = New System.Drawing.Size(390, 20)
        Me.TXT_11.Location = New System.Drawing.Point(402, 351)
        Me.TXT_11.Name = "TXT_11"
        Me.TXT_11.Size = New System.Drawing.Size(80, 20)
        Me.TXT_11.TabIndex = 11
        Me.LBL_12.Location = New System.Drawing.Point(6, 385)
        Me.LBL_12.Name = "LBL_12"
        Me.LBL_12.Size = New System.Drawing.Size(390, 20)
        Me.TXT_12.Location = New System.Drawing.Point(402, 382)
        Me.TXT_12.Name = "TXT_12"
        Me.TXT_12.Size = New System.Drawing.Size(80, 20)
        Me.TXT_12.TabIndex = 12
        Me.LBL_13.Location = New System.Drawing.Point(6, 416)
        Me.LBL_13.Name = "LBL_13"
        Me.LBL_13.Size = New System.Drawing.Size(390, 20)
        Me.TXT_13.Location = New System.Drawing.Point(402, 413)
        Me.TXT_13.Name = "TXT_13"
        Me.TXT_13.Size = New System.Drawing.Size(80, 20)
        Me.TXT_13.TabIndex = 13
        Me.LBL_14.Location = New System.Drawing.Point(6, 447)
        Me.LBL_14.Name = "LBL_14"
        Me.LBL_14.Size = New System.Drawing.Size(390, 20)
        Me.TXT_14.Location = New System.Drawing.Point(402, 444)
        Me.TXT_14.Name = "TXT_14"
        Me.TXT_14.Size = New System.Drawing.Size(80, 20)
        Me.TXT_14.TabIndex = 14
        Me.LBL_15.Location = New System.Drawing.Point(6, 478)
        Me.LBL_15.Name = "LBL_15"
        Me.LBL_15.Size = New System.Drawing.Size(390, 20)
        Me.TXT_15.Location = New System.Drawing.Point(402, 475)
        Me.TXT_15.Name = "TXT_15"
        Me.TXT_15.Size = New System.Drawing.Size(80, 20)
        Me.TXT_15.TabIndex = 15
        Me.LBL_16.Location = New System.Drawing.Point(6, 509)
        Me.LBL_16.Name = "LBL_16"
        Me.LBL_16.Size = New System.Drawing.Size(390, 20)
        Me.TXT_16.Location = New System.Drawing.Point(402, 506)
        Me.TXT_16.Name = "TXT_16"
        Me.TXT_16.Size = New System.Drawing.Size(80, 20)
        Me.TXT_16.TabIndex = 16
        Me.LBL_17.Location = New System.Drawing.Point(496, 13)
        Me.LBL_17.Name = "LBL_17"
        Me.LBL_17.Size = New System.Drawing.Size(390, 20)
        Me.TXT_17.Location = New System.Drawing.Point(892, 10)
        Me.TXT_17.Name = "TXT_17"
        Me.TXT_17.Size = New System.Drawing.Size(80, 20)
        Me.TXT_17.TabIndex = 17
        Me.LBL_18.Location = New System.Drawing.Point(496, 44)
        Me.LBL_18.Name = "LBL_18"
        Me.LBL_18.Size = New System.Drawing.Size(390, 20)
        Me.TXT_18.Location = New System.Drawing.Point(892, 41)
        Me.TXT_18.Name = "TXT_18"
        Me.TXT_18.Size = New System.Drawing.Size(80, 20)
        Me.TXT_18.TabIndex = 18
        Me.LBL_19.Location = New System.Drawing.Point(496, 75)
        Me.LBL_19.Name = "LBL_19"
        Me.LBL_19.Size = New System.Drawing.Size(390, 20)
        Me.TXT_19.Location = New System.Drawing.Point(892, 72)
        Me.TXT_19.Name = "TXT_19"
        Me.TXT_19.Size = New System.Drawing.Size(80, 20)
        Me.TXT_19.TabIndex = 19
        Me.LBL_20.Location = New System.Drawing.Point(496, 106)
        Me.LBL_20.Name = "LBL_20"
        Me.LBL_20.Size = New System.Drawing.Size(390, 20)
        Me.TXT_20.Location = New System.Drawing.Point(892, 103)
        Me.TXT_20.Name = "TXT_20"
        Me.TXT_20.Size = New System.Drawing.Size(80, 20)
        Me.TXT_20.TabIndex = 20
        Me.LBL_21.Location = New System.Drawing.Point(496, 137)
        Me.LBL_21.Name = "LBL_21"
        Me.LBL_21.Size = New System.Drawing.Size(390, 20)
        Me.TXT_21.Location = New System.Drawing.Point(892, 134)
        Me.TXT_21.Name = "TXT_21"
        Me.TXT_21.Size = New System.Drawing.Size(80, 20)
        Me.TXT_21.TabIndex = 21
        Me.LBL_22.Location = New System.Drawing.Point(496, 168)
        Me.LBL_22.Name = "LBL_22"
        Me.LBL_22.Size = New System.Drawing.Size(390, 20)
        Me.TXT_22.Location = New System.Drawing.Point(892, 165)
        Me.TXT_22.Name = "TXT_22"
        Me.TXT_22.Size = New System.Drawing.Size(80, 20)
        Me.TXT_22.TabIndex = 22
        Me.LBL_23.Location = New System.Drawing.Point(496, 199)
        Me.LBL_23.Name = "LBL_23"
        Me.LBL_23.Size = New System.Drawing.Size(390, 20)
        Me.TXT_23.Location = New System.Drawing.Point(892, 196)
        Me.TXT_23.Name = "TXT_23"
        Me.TXT_23.Size = New System.Drawing.Size(80, 20)
        Me.TXT_23.TabIndex = 23
        Me.LBL_24.Location = New System.Drawing.Point(496, 230)
        Me.LBL_24.Name = "LBL_24"
        Me.LBL_24.Size = New System.Drawing.Size(390, 20)
        Me.TXT_24.Location = New System.Drawing.Point(892, 227)
        Me.TXT_24.Name = "TXT_24"
        Me.TXT_24.Size = New System.Drawing.Size(80, 20)
        Me.TXT_24.TabIndex = 24
        Me.LBL_25.Location = New System.Drawing.Point(496, 261)
        Me.LBL_25.Name = "LBL_25"
        Me.LBL_25.Size = New System.Drawing.Size(390, 20)
        Me.TXT_25.Location = New System.Drawing.Point(892, 258)
        Me.TXT_25.Name = "TXT_25"
        Me.TXT_25.Size = New System.Drawing.Size(80, 20)
        Me.TXT_25.TabIndex = 25
        Me.LBL_26.Location = New System.Drawing.Point(496, 292)
        Me.LBL_26.Name = "LBL_26"
        Me.LBL_26.Size = New System.Drawing.Size(390, 20)
        Me.TXT_26.Location = New System.Drawing.Point(892, 289)
        Me.TXT_26.Name = "TXT_26"
        Me.TXT_26.Size = New System.Drawing.Size(80, 20)
        Me.TXT_26.TabIndex = 26
        Me.LBL_27.Location = New System.Drawing.Point(496, 323)
        Me.LBL_27.Name = "LBL_27"
        Me.LBL_27.Size = New System.Drawing.Size(390, 20)
        Me.TXT_27.Location = New System.Drawing.Point(892, 320)
        Me.TXT_27.Name = "TXT_27"
        Me.TXT_27.Size = New System.Drawing.Size(80, 20)
        Me.TXT_27.TabIndex = 27
        Me.LBL_28.Location = New System.Drawing.Point(496, 354)
        Me.LBL_28.Name = "LBL_28"
        Me.LBL_28.Size = New System.Drawing.Size(390, 20)
        Me.TXT_28.Location = New System.Drawing.Point(892, 351)
        Me.TXT_28.Name = "TXT_28"
        Me.TXT_28.Size = New System.Drawing.Size(80, 20)
        Me.TXT_28.TabIndex = 28
        Me.LBL_29.Location = New System.Drawing.Point(496, 385)
        Me.LBL_29.Name = "LBL_29"
        Me.LBL_29.Size = New System.Drawing.Size(390, 20)
        Me.TXT_29.Location = New System.Drawing.Point(892, 382)
        Me.TXT_29.Name = "TXT_29"
        Me.TXT_29.Size = New System.Drawing.Size(80, 20)
        Me.TXT_29.TabIndex = 29
        Me.LBL_30.Location = New System.Drawing.Point(496, 416)
        Me.LBL_30.Name = "LBL_30"
        Me.LBL_30.Size = New System.Drawing.Size(390, 20)
        Me.TXT_30.Location = New System.Drawing.Point(892, 413)
        Me.TXT_30.Name = "TXT_30"
        Me.TXT_30.Size = New System.Drawing.Size(80, 20)
        Me.TXT_30.TabIndex = 30
        Me.LBL_31.Location = New System.Drawing.Point(496, 447)
        Me.LBL_31.Name = "LBL_31"
        Me.LBL_31.Size = New System.Drawing.Size(390, 20)
        Me.TXT_31.Location = New System.Drawing.Point(892, 444)
        Me.TXT_31.Name = "TXT_31"
        Me.TXT_31.Size = New System.Drawing.Size(80, 20)
        Me.TXT_31.TabIndex = 31
        Me.LBL_32.Location = New System.Drawing.Point(496, 478)
        Me.LBL_32.Name = "LBL_32"
        Me.LBL_32.Size = New System.Drawing.Size(390, 20)
        Me.TXT_32.Location = New System.Drawing.Point(892, 475)
        Me.TXT_32.Name = "TXT_32"
        Me.TXT_32.Size = New System.Drawing.Size(80, 20)
        Me.TXT_32.TabIndex = 32
        Me.LBL_33.Location = New System.Drawing.Point(496, 509)
        Me.LBL_33.Name = "LBL_33"
        Me.LBL_33.Size = New System.Drawing.Size(390, 20)
        Me.TXT_33.Location = New System.Drawing.Point(892, 506)
        Me.TXT_33.Name = "TXT_33"
        Me.TXT_33.Size = New System.Drawing.Size(80, 20)
        Me.TXT_33.TabIndex = 33
        Me.LBL_34.Location = New System.Drawing.Point(6, 13)
        Me.LBL_34.Name = "LBL_34"
        Me.LBL_34.Size = New System.Drawing.Size(390, 20)
        Me.TXT_34.Location = New System.Drawing.Point(402, 10)
        Me.TXT_34.Name = "TXT_34"
        Me.TXT_34.Size = New System.Drawing.Size(80, 20)
        Me.TXT_34.TabIndex = 34
        Me.LBL_35.Location = New System.Drawing.Point(6, 44)
        Me.LBL_35.Name = "LBL_35"
        Me.LBL_35.Size = New System.Drawing.Size(390, 20)
        Me.TXT_35.Location = New System.Drawing.Point(402, 41)
        Me.TXT_35.Name = "TXT_35"
        Me.TXT_35.Size = New System.Drawing.Size(80, 20)
        Me.TXT_35.TabIndex = 35
        Me.LBL_36.Location = New System.Drawing.Point(6, 75)
        Me.LBL_36.Name = "LBL_36"
        Me.LBL_36.Size = New System.Drawing.Size(390, 20)
        Me.TXT_36.Location = New System.Drawing.Point(402, 72)
        Me.TXT_36.Name = "TXT_36"
        Me.TXT_36.Size = New System.Drawing.Size(80, 20)
        Me.TXT_36.TabIndex = 36
        Me.LBL_37.Location = New System.Drawing.Point(6, 106)
        Me.LBL_37.Name = "LBL_37"
        Me.LBL_37.Size = New System.Drawing.Size(390, 20)
        Me.TXT_37.Location = New System.Drawing.Point(402, 103)
        Me.TXT_37.Name = "TXT_37"
        Me.TXT_37.Size = New System.Drawing.Size(80, 20)
        Me.TXT_37.TabIndex = 37
        Me.LBL_38.Location = New System.Drawing.Point(6, 137)
        Me.LBL_38.Name = "LBL_38"
        Me.LBL_38.Size = New System.Drawing.Size(390, 20)
        Me.TXT_38.Location = New System.Drawing.Point(402, 134)
        Me.TXT_38.Name = "TXT_38"
        Me.TXT_38.Size = New System.Drawing.Size(80, 20)
        Me.TXT_38.TabIndex = 38
        Me.LBL_39.Location = New System.Drawing.Point(6, 168)
        Me.LBL_39.Name = "LBL_39"
        Me.LBL_39.Size = New System.Drawing.Size(390, 20)
        Me.TXT_39.Location = New System.Drawing.Point(402, 165)
        Me.TXT_39.Name = "TXT_39"
        Me.TXT_39.Size = New System.Drawing.Size(80, 20)
        Me.TXT_39.TabIndex = 39
        Me.LBL_40.Location = New System.Drawing.Point(6, 199)
        Me.LBL_40.Name = "LBL_40"
        Me.LBL_40.Size = New System.Drawing.Size(390, 20)
        Me.TXT_40.Location = New System.Drawing.Point(402, 196)
        Me.TXT_40.Name = "TXT_40"
        Me.TXT_40.Size = New System.Drawing.Size(80, 20)
        Me.TXT_40.TabIndex = 40
        Me.LBL_41.Location = New System.Drawing.Point(6, 230)
        Me.LBL_41.Name = "LBL_41"
        Me.LBL_41.Size = New System.Drawing.Size(390, 20)
        Me.TXT_41.Location = New System.Drawing.Point(402, 227)
        Me.TXT_41.Name = "TXT_41"
        Me.TXT_41.Size = New System.Drawing.Size(80, 20)
        Me.TXT_41.TabIndex = 41
        Me.LBL_42.Location = New System.Drawing.Point(6, 261)
        Me.LBL_42.Name = "LBL_42"
        Me.LBL_42.Size = New System.Drawing.Size(390, 20)
        Me.TXT_42.Location = New System.Drawing.Point(402, 258)
        Me.TXT_42.Name = "TXT_42"
        Me.TXT_42.Size = New System.Drawing.Size(80, 20)
        Me.TXT_42.TabIndex = 42
        Me.LBL_43.Location = New System.Drawing.Point(6, 292)
        Me.LBL_43.Name = "LBL_43"
        Me.LBL_43.Size = New System.Drawing.Size(390, 20)
        Me.TXT_43.Location = New System.Drawing.Point(402, 289)
        Me.TXT_43.Name = "TXT_43"
        Me.TXT_43.Size = New System.Drawing.Size(80, 20)
        Me.TXT_43.TabIndex = 43
        Me.LBL_44.Location = New System.Drawing.Point(6, 323)
        Me.LBL_44.Name = "LBL_44"
        Me.LBL_44.Size = New System.Drawing.Size(390, 20)
        Me.TXT_44.Location = New System.Drawing.Point(402, 320)
        Me.TXT_44.Name = "TXT_44"
        Me.TXT_44.Size = New System.Drawing.Size(80, 20)
        Me.TXT_44.TabIndex = 44
        Me.LBL_45.Location = New System.Drawing.Point(6, 354)
        Me.LBL_45.Name = "LBL_45"
        Me.LBL_45.Size = New System.Drawing.Size(390, 20)
        Me.TXT_45.Location = New System.Drawing.Point(402, 351)
        Me.TXT_45.Name = "TXT_45"
        Me.TXT_45.Size = New System.Drawing.Size(80, 20)
        Me.TXT_45.TabIndex = 45
        Me.LBL_46.Location = New System.Drawing.Point(6, 385)
        Me.LBL_46.Name = "LBL_46"
        Me.LBL_46.Size = New System.Drawing.Size(390, 20)
        Me.TXT_46.Location = New System.Drawing.Point(402, 382)
        Me.TXT_46.Name = "TXT_46"
        Me.TXT_46.Size = New System.Drawing.Size(80, 20)
        Me.TXT_46.TabIndex = 46
        Me.LBL_47.Location = New System.Drawing.Point(6, 416)
        Me.LBL_47.Name = "LBL_47"
        Me.LBL_47.Size = New System.Drawing.Size(390, 20)
        Me.TXT_47.Location = New System.Drawing.Point(402, 413)
        Me.TXT_47.Name = "TXT_47"
        Me.TXT_47.Size = New System.Drawing.Size(80, 20)
        Me.TXT_47.TabIndex = 47
        Me.LBL_48.Location = New System.Drawing.Point(6, 447)
        Me.LBL_48.Name = "LBL_48"
        Me.LBL_48.Size = New System.Drawing.Size(390, 20)
        Me.TXT_48.Location = New System.Drawing.Point(402, 444)
        Me.TXT_48.Name = "TXT_48"
        Me.TXT_48.Size = New System.Drawing.Size(80, 20)
        Me.TXT_48.TabIndex = 48
        Me.LBL_49.Location = New System.Drawing.Point(6, 478)
        Me.LBL_49.Name = "LBL_49"
        Me.LBL_49.Size = New System.Drawing.Size(390, 20)
        Me.TXT_49.Location = New System.Drawing.Point(402, 475)
        Me.TXT_49.Name = "TXT_49"
        Me.TXT_49.Size = New System.Drawing.Size(80, 20)
        Me.TXT_49.TabIndex = 49
        Me.LBL_50.Location = New System.Drawing.Point(6, 509)
        Me.LBL_50.Name = "LBL_50"
        Me.LBL_50.Size = New System.Drawing.Size(390, 20)
        Me.TXT_50.Location = New System.Drawing.Point(402, 506)
        Me.TXT_50.Name = "TXT_50"
        Me.TXT_50.Size = New System.Drawing.Size(80, 20)
        Me.TXT_50.TabIndex = 50
        Me.LBL_51.Location = New System.Drawing.Point(496, 13)
        Me.LBL_51.Name = "LBL_51"
        Me.LBL_51.Size = New System.Drawing.Size(390, 20)
        Me.TXT_51.Location = New System.Drawing.Point(892, 10)
        Me.TXT_51.Name = "TXT_51"
        Me.TXT_51.Size = New System.Drawing.Size(80, 20)
        Me.TXT_51.TabIndex = 51
        Me.LBL_52.Location = New System.Drawing.Point(496, 44)
        Me.LBL_52.Name = "LBL_52"
        Me.LBL_52.Size = New System.Drawing.Size(390, 20)
        Me.TXT_52.Location = New System.Drawing.Point(892, 41)
        Me.TXT_52.Name = "TXT_52"
        Me.TXT_52.Size = New System.Drawing.Size(80, 20)
        Me.TXT_52.TabIndex = 52
        Me.LBL_53.Location = New System.Drawing.Point(496, 75)
        Me.LBL_53.Name = "LBL_53"
        Me.LBL_53.Size = New System.Drawing.Size(390, 20)
        Me.TXT_53.Location = New System.Drawing.Point(892, 72)
        Me.TXT_53.Name = "TXT_53"
        Me.TXT_53.Size = New System.Drawing.Size(80, 20)
        Me.TXT_53.TabIndex = 53
        Me.LBL_54.Location = New System.Drawing.Point(496, 106)
        Me.LBL_54.Name = "LBL_54"
        Me.LBL_54.Size = New System.Drawing.Size(390, 20)
        Me.TXT_54.Location = New System.Drawing.Point(892, 103)
        Me.TXT_54.Name = "TXT_54"
        Me.TXT_54.Size = New System.Drawing.Size(80, 20)
        Me.TXT_54.TabIndex = 54
        Me.LBL_55.Location = New System.Drawing.Point(496, 137)
        Me.LBL_55.Name = "LBL_55"
        Me.LBL_55.Size = New System.Drawing.Size(390, 20)
        Me.TXT_55.Location = New System.Drawing.Point(892, 134)
        Me.TXT_55.Name = "TXT_55"
        Me.TXT_55.Size = New System.Drawing.Size(80, 20)
        Me.TXT_55.TabIndex = 55
        Me.LBL_56.Location = New System.Drawing.Point(496, 168)
        Me.LBL_56.Name = "LBL_56"
        Me.LBL_56.Size = New System.Drawing.Size(390, 20)
        Me.TXT_56.Location = New System.Drawing.Point(892, 165)
        Me.TXT_56.Name = "TXT_56"
        Me.TXT_56.Size = New System.Drawing.Size(80, 20)
        Me.TXT_56.TabIndex = 56
        Me.LBL_57.Location = New System.Drawing.Point(496, 199)
        Me.LBL_57.Name = "LBL_57"
        Me.LBL_57.Size = New System.Drawing.Size(390, 20)
        Me.TXT_57.Location = New System.Drawing.Point(892, 196)
        Me.TXT_57.Name = "TXT_57"
        Me.TXT_57.Size = New System.Drawing.Size(80, 20)
        Me.TXT_57.TabIndex = 57
        Me.LBL_58.Location = New System.Drawing.Point(496, 230)
        Me.LBL_58.Name = "LBL_58"
        Me.LBL_58.Size = New System.Drawing.Size(390, 20)
        Me.TXT_58.Location = New System.Drawing.Point(892, 227)
        Me.TXT_58.Name = "TXT_58"
        Me.TXT_58.Size = New System.Drawing.Size(80, 20)
        Me.TXT_58.TabIndex = 58
        Me.LBL_59.Location = New System.Drawing.Point(496, 261)
        Me.LBL_59.Name = "LBL_59"
        Me.LBL_59.Size = New System.Drawing.Size(390, 20)
        Me.TXT_59.Location = New System.Drawing.Point(892, 258)
        Me.TXT_59.Name = "TXT_59"
        Me.TXT_59.Size = New System.Drawing.Size(80, 20)
        Me.TXT_59.TabIndex = 59
        Me.LBL_60.Location = New System.Drawing.Point(496, 292)
        Me.LBL_60.Name = "LBL_60"
        Me.LBL_60.Size = New System.Drawing.Size(390, 20)
        Me.TXT_60.Location = New System.Drawing.Point(892, 289)
        Me.TXT_60.Name = "TXT_60"
        Me.TXT_60.Size = New System.Drawing.Size(80, 20)
        Me.TXT_60.TabIndex = 60
        Me.LBL_61.Location = New System.Drawing.Point(496, 323)
        Me.LBL_61.Name = "LBL_61"
        Me.LBL_61.Size = New System.Drawing.Size(390, 20)
        Me.TXT_61.Location = New System.Drawing.Point(892, 320)
        Me.TXT_61.Name = "TXT_61"
        Me.TXT_61.Size = New System.Drawing.Size(80, 20)
        Me.TXT_61.TabIndex = 61
        Me.LBL_62.Location = New System.Drawing.Point(496, 354)
        Me.LBL_62.Name = "LBL_62"
        Me.LBL_62.Size = New System.Drawing.Size(390, 20)
        Me.TXT_62.Location = New System.Drawing.Point(892, 351)
        Me.TXT_62.Name = "TXT_62"
        Me.TXT_62.Size = New System.Drawing.Size(80, 20)
        Me.TXT_62.TabIndex = 62
        Me.LBL_63.Location = New System.Drawing.Point(496, 385)
        Me.LBL_63.Name = "LBL_63"
        Me.LBL_63.Size = New System.Drawing.Size(390, 20)
        Me.TXT_63.Location = New System.Drawing.Point(892, 382)
        Me.TXT_63.Name = "TXT_63"
        Me.TXT_63.Size = New System.Drawing.Size(80, 20)
        Me.TXT_63.TabIndex = 63
        Me.LBL_64.Location = New System.Drawing.Point(496, 416)
        Me.LBL_64.Name = "LBL_64"
        Me.LBL_64.Size = New System.Drawing.Size(390, 20)
        Me.TXT_64.Location = New System.Drawing.Point(892, 413)
        Me.TXT_64.Name = "TXT_64"
        Me.TXT_64.Size = New System.Drawing.Size(80, 20)
        Me.TXT_64.TabIndex = 64
        Me.LBL_65.Location = New System.Drawing.Point(496, 447)
        Me.LBL_65.Name = "LBL_65"
        Me.LBL_65.Size = New System.Drawing.Size(390, 20)
        Me.TXT_65.Location = New System.Drawing.Point(892, 444)
        Me.TXT_65.Name = "TXT_65"
        Me.TXT_65.Size = New System.Drawing.Size(80, 20)
        Me.TXT_65.TabIndex = 65
        Me.LBL_66.Location = New System.Drawing.Point(496, 478)
        Me.LBL_66.Name = "LBL_66"
        Me.LBL_66.Size = New System.Drawing.Size(390, 20)
        Me.TXT_66.Location = New System.Drawing.Point(892, 475)
        Me.TXT_66.Name = "TXT_66"
        Me.TXT_66.Size = New System.Drawing.Size(80, 20)
        Me.TXT_66.TabIndex = 66
        Me.LBL_67.Location = New System.Drawing.Point(496, 509)
        Me.LBL_67.Name = "LBL_67"
        Me.LBL_67.Size = New System.Drawing.Size(390, 20)
        Me.TXT_67.Location = New System.Drawing.Point(892, 506)
        Me.TXT_67.Name = "TXT_67"
        Me.TXT_67.Size = New System.Drawing.Size(80, 20)
        Me.TXT_67.TabIndex = 67
        Me.LBL_68.Location = New System.Drawing.Point(6, 13)
        Me.LBL_68.Name = "LBL_68"
        Me.LBL_68.Size = New System.Drawing.Size(390, 20)
        Me.TXT_68.Location = New System.Drawing.Point(402, 10)
        Me.TXT_68.Name = "TXT_68"
        Me.TXT_68.Size = New System.Drawing.Size(80, 20)
        Me.TXT_68.TabIndex = 68
        Me.LBL_69.Location = New System.Drawing.Point(6, 44)
        Me.LBL_69.Name = "LBL_69"
        Me.LBL_69.Size = New System.Drawing.Size(390, 20)
        Me.TXT_69.Location = New System.Drawing.Point(402, 41)
        Me.TXT_69.Name = "TXT_69"
        Me.TXT_69.Size = New System.Drawing.Size(80, 20)
        Me.TXT_69.TabIndex = 69
        Me.LBL_70.Location = New System.Drawing.Point(6, 75)
        Me.LBL_70.Name = "LBL_70"
        Me.LBL_70.Size = New System.Drawing.Size(390, 20)
        Me.TXT_70.Location = New System.Drawing.Point(402, 72)
        Me.TXT_70.Name = "TXT_70"
        Me.TXT_70.Size = New System.Drawing.Size(80, 20)
        Me.TXT_70.TabIndex = 70
        Me.LBL_71.Location = New System.Drawing.Point(6, 106)
        Me.LBL_71.Name = "LBL_71"
        Me.LBL_71.Size = New System.Drawing.Size(390, 20)
        Me.TXT_71.Location = New System.Drawing.Point(402, 103)
        Me.TXT_71.Name = "TXT_71"
        Me.TXT_71.Size = New System.Drawing.Size(80, 20)
        Me.TXT_71.TabIndex = 71
        Me.LBL_72.Location = New System.Drawing.Point(6, 137)
        Me.LBL_72.Name = "LBL_72"
        Me.LBL_72.Size = New System.Drawing.Size(390, 20)
        Me.TXT_72.Location = New System.Drawing.Point(402, 134)
        Me.TXT_72.Name = "TXT_72"
        Me.TXT_72.Size = New System.Drawing.Size(80, 20)
        Me.TXT_72.TabIndex = 72
        Me.LBL_73.Location = New System.Drawing.Point(6, 168)
        Me.LBL_73.Name = "LBL_73"
        Me.LBL_73.Size = New System.Drawing.Size(390, 20)
        Me.TXT_73.Location = New System.Drawing.Point(402, 165)
        Me.TXT_73.Name = "TXT_73"
        Me.TXT_73.Size = New System.Drawing.Size(80, 20)
        Me.TXT_73.TabIndex = 73
        Me.LBL_74.Location = New System.Drawing.Point(6, 199)
        Me.LBL_74.Name = "LBL_74"
        Me.LBL_74.Size = New System.Drawing.Size(390, 20)
        Me.TXT_74.Location = New System.Drawing.Point(402, 196)
        Me.TXT_74.Name = "TXT_74"
        Me.TXT_74.Size = New System.Drawing.Size(80, 20)
        Me.TXT_74.TabIndex = 74
        Me.LBL_75.Location = New System.Drawing.Point(6, 230)
        Me.LBL_75.Name = "LBL_75"
        Me.LBL_75.Size = New System.Drawing.Size(390, 20)
        Me.TXT_75.Location = New System.Drawing.Point(402, 227)
        Me.TXT_75.Name = "TXT_75"
        Me.TXT_75.Size = New System.Drawing.Size(80, 20)
        Me.TXT_75.TabIndex = 75
        Me.LBL_76.Location = New System.Drawing.Point(6, 261)
        Me.LBL_76.Name = "LBL_76"
        Me.LBL_76.Size = New System.Drawing.Size(390, 20)
        Me.TXT_76.Location = New System.Drawing.Point(402, 258)
        Me.TXT_76.Name = "TXT_76"
        Me.TXT_76.Size = New System.Drawing.Size(80, 20)
        Me.TXT_76.TabIndex = 76
        Me.LBL_77.Location = New System.Drawing.Point(6, 292)
        Me.LBL_77.Name = "LBL_77"
        Me.LBL_77.Size = New System.Drawing.Size(390, 20)
        Me.TXT_77.Location = New System.Drawing.Point(402, 289)
        Me.TXT_77.Name = "TXT_77"
        Me.TXT_77.Size = New System.Drawing.Size(80, 20)
        Me.TXT_77.TabIndex = 77
        Me.LBL_78.Location = New System.Drawing.Point(6, 323)
        Me.LBL_78.Name = "LBL_78"
        Me.LBL_78.Size = New System.Drawing.Size(390, 20)
        Me.TXT_78.Location = New System.Drawing.Point(402, 320)
        Me.TXT_78.Name = "TXT_78"
        Me.TXT_78.Size = New System.Drawing.Size(80, 20)
        Me.TXT_78.TabIndex = 78
        Me.LBL_79.Location = New System.Drawing.Point(6, 354)
        Me.LBL_79.Name = "LBL_79"
        Me.LBL_79.Size = New System.Drawing.Size(390, 20)
        Me.TXT_79.Location = New System.Drawing.Point(402, 351)
        Me.TXT_79.Name = "TXT_79"
        Me.TXT_79.Size = New System.Drawing.Size(80, 20)
        Me.TXT_79.TabIndex = 79
        Me.LBL_80.Location = New System.Drawing.Point(6, 385)
        Me.LBL_80.Name = "LBL_80"
        Me.LBL_80.Size = New System.Drawing.Size(390, 20)
        Me.TXT_80.Location = New System.Drawing.Point(402, 382)
        Me.TXT_80.Name = "TXT_80"
        Me.TXT_80.Size = New System.Drawing.Size(80, 20)
        Me.TXT_80.TabIndex = 80
        Me.LBL_81.Location = New System.Drawing.Point(6, 416)
        Me.LBL_81.Name = "LBL_81"
        Me.LBL_81.Size = New System.Drawing.Size(390, 20)
        Me.TXT_81.Location = New System.Drawing.Point(402, 413)
        Me.TXT_81.Name = "TXT_81"
        Me.TXT_81.Size = New System.Drawing.Size(80, 20)
        Me.TXT_81.TabIndex = 81
        Me.LBL_82.Location = New System.Drawing.Point(6, 447)
        Me.LBL_82.Name = "LBL_82"
        Me.LBL_82.Size = New System.Drawing.Size(390, 20)
        Me.TXT_82.Location = New System.Drawing.Point(402, 444)
        Me.TXT_82.Name = "TXT_82"
        Me.TXT_82.Size = New System.Drawing.Size(80, 20)
        Me.TXT_82.TabIndex = 82
        Me.LBL_83.Location = New System.Drawing.Point(6, 478)
        Me.LBL_83.Name = "LBL_83"
        Me.LBL_83.Size = New System.Drawing.Size(390, 20)
        Me.TXT_83.Location = New System.Drawing.Point(402, 475)
        Me.TXT_83.Name = "TXT_83"
        Me.TXT_83.Size = New System.Drawing.Size(80, 20)
        Me.TXT_83.TabIndex = 83
        Me.LBL_84.Location = New System.Drawing.Point(6, 509)
        Me.LBL_84.Name = "LBL_84"
        Me.LBL_84.Size = New System.Drawing.Size(390, 20)
        Me.TXT_84.Location = New System.Drawing.Point(402, 506)
        Me.TXT_84.Name = "TXT_84"
        Me.TXT_84.Size = New System.Drawing.Size(80, 20)
        Me.TXT_84.TabIndex = 84
        Me.LBL_85.Location = New System.Drawing.Point(496, 13)
        Me.LBL_85.Name = "LBL_85"
        Me.LBL_85.Size = New System.Drawing.Size(390, 20)
        Me.TXT_85.Location = New System.Drawing.Point(892, 10)
        Me.TXT_85.Name = "TXT_85"
        Me.TXT_85.Size = New System.Drawing.Size(80, 20)
        Me.TXT_85.TabIndex = 85
        Me.LBL_86.Location = New System.Drawing.Point(496, 44)
        Me.LBL_86.Name = "LBL_86"
        Me.LBL_86.Size = New System.Drawing.Size(390, 20)
        Me.TXT_86.Location = New System.Drawing.Point(892, 41)
        Me.TXT_86.Name = "TXT_86"
        Me.TXT_86.Size = New System.Drawing.Size(80, 20)
        Me.TXT_86.TabIndex = 86
        Me.LBL_87.Location = New System.Drawing.Point(496, 75)
        Me.LBL_87.Name = "LBL_87"
        Me.LBL_87.Size = New System.Drawing.Size(390, 20)
        Me.TXT_87.Location = New System.Drawing.Point(892, 72)
        Me.TXT_87.Name = "TXT_87"
        Me.TXT_87.Size = New System.Drawing.Size(80, 20)
        Me.TXT_87.TabIndex = 87
        Me.LBL_88.Location = New System.Drawing.Point(496, 106)
        Me.LBL_88.Name = "LBL_88"
        Me.LBL_88.Size = New System.Drawing.Size(390, 20)
        Me.TXT_88.Location = New System.Drawing.Point(892, 103)
        Me.TXT_88.Name = "TXT_88"
        Me.TXT_88.Size = New System.Drawing.Size(80, 20)
        Me.TXT_88.TabIndex = 88
        Me.LBL_89.Location = New System.Drawing.Point(496, 137)
        Me.LBL_89.Name = "LBL_89"
        Me.LBL_89.Size = New System.Drawing.Size(390, 20)
        Me.TXT_89.Location = New System.Drawing.Point(892, 134)
        Me.TXT_89.Name = "TXT_89"
        Me.TXT_89.Size = New System.Drawing.Size(80, 20)
        Me.TXT_89.TabIndex = 89
        Me.LBL_90.Location = New System.Drawing.Point(496, 168)
        Me.LBL_90.Name = "LBL_90"
        Me.LBL_90.Size = New System.Drawing.Size(390, 20)
        Me.TXT_90.Location = New System.Drawing.Point(892, 165)
        Me.TXT_90.Name = "TXT_90"
        Me.TXT_90.Size = New System.Drawing.Size(80, 20)
        Me.TXT_90.TabIndex = 90
        Me.LBL_91.Location = New System.Drawing.Point(496, 199)
        Me.LBL_91.Name = "LBL_91"
        Me.LBL_91.Size = New System.Drawing.Size(390, 20)
        Me.TXT_91.Location = New System.Drawing.Point(892, 196)
        Me.TXT_91.Name = "TXT_91"
        Me.TXT_91.Size = New System.Drawing.Size(80, 20)
        Me.TXT_91.TabIndex = 91
        Me.LBL_92.Location = New System.Drawing.Point(496, 230)
        Me.LBL_92.Name = "LBL_92"
        Me.LBL_92.Size = New System.Drawing.Size(390, 20)
        Me.TXT_92.Location = New System.Drawing.Point(892, 227)
        Me.TXT_92.Name = "TXT_92"
        Me.TXT_92.Size = New System.Drawing.Size(80, 20)
        Me.TXT_92.TabIndex = 92
        Me.LBL_93.Location = New System.Drawing.Point(496, 261)
        Me.LBL_93.Name = "LBL_93"
        Me.LBL_93.Size = New System.Drawing.Size(390, 20)
        Me.TXT_93.Location = New System.Drawing.Point(892, 258)
        Me.TXT_93.Name = "TXT_93"
        Me.TXT_93.Size = New System.Drawing.Size(80, 20)
        Me.TXT_93.TabIndex = 93
        Me.LBL_94.Location = New System.Drawing.Point(496, 292)
        Me.LBL_94.Name = "LBL_94"
        Me.LBL_94.Size = New System.Drawing.Size(390, 20)
        Me.TXT_94.Location = New System.Drawing.Point(892, 289)
        Me.TXT_94.Name = "TXT_94"
        Me.TXT_94.Size = New System.Drawing.Size(80, 20)
        Me.TXT_94.TabIndex = 94
        Me.LBL_95.Location = New System.Drawing.Point(496, 323)
        Me.LBL_95.Name = "LBL_95"
        Me.LBL_95.Size = New System.Drawing.Size(390, 20)
        Me.TXT_95.Location = New System.Drawing.Point(892, 320)
        Me.TXT_95.Name = "TXT_95"
        Me.TXT_95.Size = New System.Drawing.Size(80, 20)
        Me.TXT_95.TabIndex = 95
        Me.LBL_96.Location = New System.Drawing.Point(496, 354)
        Me.LBL_96.Name = "LBL_96"
        Me.LBL_96.Size = New System.Drawing.Size(390, 20)
        Me.TXT_96.Location = New System.Drawing.Point(892, 351)
        Me.TXT_96.Name = "TXT_96"
        Me.TXT_96.Size = New System.Drawing.Size(80, 20)
        Me.TXT_96.TabIndex = 96
        Me.LBL_97.Location = New System.Drawing.Point(496, 385)
        Me.LBL_97.Name = "LBL_97"
        Me.LBL_97.Size = New System.Drawing.Size(390, 20)
        Me.TXT_97.Location = New System.Drawing.Point(892, 382)
        Me.TXT_97.Name = "TXT_97"
        Me.TXT_97.Size = New System.Drawing.Size(80, 20)
        Me.TXT_97.TabIndex = 97
        Me.LBL_98.Location = New System.Drawing.Point(496, 416)
        Me.LBL_98.Name = "LBL_98"
        Me.LBL_98.Size = New System.Drawing.Size(390, 20)
        Me.TXT_98.Location = New System.Drawing.Point(892, 413)
        Me.TXT_98.Name = "TXT_98"
        Me.TXT_98.Size = New System.Drawing.Size(80, 20)
        Me.TXT_98.TabIndex = 98
        Me.LBL_99.Location = New System.Drawing.Point(496, 447)
        Me.LBL_99.Name = "LBL_99"
        Me.LBL_99.Size = New System.Drawing.Size(390, 20)
        Me.TXT_99.Location = New System.Drawing.Point(892, 444)
        Me.TXT_99.Name = "TXT_99"
        Me.TXT_99.Size = New System.Drawing.Size(80, 20)
        Me.TXT_99.TabIndex = 99
        Me.LBL_100.Location = New System.Drawing.Point(496, 478)
        Me.LBL_100.Name = "LBL_100"
        Me.LBL_100.Size = New System.Drawing.Size(390, 20)
        Me.TXT_100.Location = New System.Drawing.Point(892, 475)
        Me.TXT_100.Name = "TXT_100"
        Me.TXT_100.Size = New System.Drawing.Size(80, 20)
        Me.TXT_100.TabIndex = 100
        Me.LBL_101.Location = New System.Drawing.Point(496, 509)
        Me.LBL_101.Name = "LBL_101"
        Me.LBL_101.Size = New System.Drawing.Size(390, 20)
        Me.TXT_101.Location = New System.Drawing.Point(892, 506)
        Me.TXT_101.Name = "TXT_101"
        Me.TXT_101.Size = New System.Drawing.Size(80, 20)
        Me.TXT_101.TabIndex = 101
        Me.LBL_102.Location = New System.Drawing.Point(6, 13)
        Me.LBL_102.Name = "LBL_102"
        Me.LBL_102.Size = New System.Drawing.Size(390, 20)
        Me.TXT_102.Location = New System.Drawing.Point(402, 10)
        Me.TXT_102.Name = "TXT_102"
        Me.TXT_102.Size = New System.Drawing.Size(80, 20)
        Me.TXT_102.TabIndex = 102
        Me.LBL_103.Location = New System.Drawing.Point(6, 44)
        Me.LBL_103.Name = "LBL_103"
        Me.LBL_103.Size = New System.Drawing.Size(390, 20)
        Me.TXT_103.Location = New System.Drawing.Point(402, 41)
        Me.TXT_103.Name = "TXT_103"
        Me.TXT_103.Size = New System.Drawing.Size(80, 20)
        Me.TXT_103.TabIndex = 103
        Me.LBL_104.Location = New System.Drawing.Point(6, 75)
        Me.LBL_104.Name = "LBL_104"
        Me.LBL_104.Size = New System.Drawing.Size(390, 20)
        Me.TXT_104.Location = New System.Drawing.Point(402, 72)
        Me.TXT_104.Name = "TXT_104"
        Me.TXT_104.Size = New System.Drawing.Size(80, 20)
        Me.TXT_104.TabIndex = 104
        Me.LBL_105.Location = New System.Drawing.Point(6, 106)
        Me.LBL_105.Name = "LBL_105"
        Me.LBL_105.Size = New System.Drawing.Size(390, 20)
        Me.TXT_105.Location = New System.Drawing.Point(402, 103)
        Me.TXT_105.Name = "TXT_105"
        Me.TXT_105.Size = New System.Drawing.Size(80, 20)
        Me.TXT_105.TabIndex = 105
        Me.LBL_106.Location = New System.Drawing.Point(6, 137)
        Me.LBL_106.Name = "LBL_106"
        Me.LBL_106.Size = New System.Drawing.Size(390, 20)
        Me.TXT_106.Location = New System.Drawing.Point(402, 134)
        Me.TXT_106.Name = "TXT_106"
        Me.TXT_106.Size = New System.Drawing.Size(80, 20)
        Me.TXT_106.TabIndex = 106
        Me.LBL_107.Location = New System.Drawing.Point(6, 168)
        Me.LBL_107.Name = "LBL_107"
        Me.LBL_107.Size = New System.Drawing.Size(390, 20)
        Me.TXT_107.Location = New System.Drawing.Point(402, 165)
        Me.TXT_107.Name = "TXT_107"
        Me.TXT_107.Size = New System.Drawing.Size(80, 20)
        Me.TXT_107.TabIndex = 107
        Me.LBL_108.Location = New System.Drawing.Point(6, 199)
        Me.LBL_108.Name = "LBL_108"
        Me.LBL_108.Size = New System.Drawing.Size(390, 20)
        Me.TXT_108.Location = New System.Drawing.Point(402, 196)
        Me.TXT_108.Name = "TXT_108"
        Me.TXT_108.Size = New System.Drawing.Size(80, 20)
        Me.TXT_108.TabIndex = 108
        Me.LBL_109.Location = New System.Drawing.Point(6, 230)
        Me.LBL_109.Name = "LBL_109"
        Me.LBL_109.Size = New System.Drawing.Size(390, 20)
        Me.TXT_109.Location = New System.Drawing.Point(402, 227)
        Me.TXT_109.Name = "TXT_109"
        Me.TXT_109.Size = New System.Drawing.Size(80, 20)
        Me.TXT_109.TabIndex = 109
        Me.LBL_110.Location = New System.Drawing.Point(6, 261)
        Me.LBL_110.Name = "LBL_110"
        Me.LBL_110.Size = New System.Drawing.Size(390, 20)
        Me.TXT_110.Location = New System.Drawing.Point(402, 258)
        Me.TXT_110.Name = "TXT_110"
        Me.TXT_110.Size = New System.Drawing.Size(80, 20)
        Me.TXT_110.TabIndex = 110
        Me.LBL_111.Location = New System.Drawing.Point(6, 292)
        Me.LBL_111.Name = "LBL_111"
        Me.LBL_111.Size = New System.Drawing.Size(390, 20)
        Me.TXT_111.Location = New System.Drawing.Point(402, 289)
        Me.TXT_111.Name = "TXT_111"
        Me.TXT_111.Size = New System.Drawing.Size(80, 20)
        Me.TXT_111.TabIndex = 111
        Me.LBL_112.Location = New System.Drawing.Point(6, 323)
        Me.LBL_112.Name = "LBL_112"
        Me.LBL_112.Size = New System.Drawing.Size(390, 20)
        Me.TXT_112.Location = New System.Drawing.Point(402, 320)
        Me.TXT_112.Name = "TXT_112"
        Me.TXT_112.Size = New System.Drawing.Size(80, 20)
        Me.TXT_112.TabIndex = 112
        Me.LBL_113.Location = New System.Drawing.Point(6, 354)
        Me.LBL_113.Name = "LBL_113"
        Me.LBL_113.Size = New System.Drawing.Size(390, 20)
        Me.TXT_113.Location = New System.Drawing.Point(402, 351)
        Me.TXT_113.Name = "TXT_113"
        Me.TXT_113.Size = New System.Drawing.Size(80, 20)
        Me.TXT_113.TabIndex = 113
        Me.LBL_114.Location = New System.Drawing.Point(6, 385)
        Me.LBL_114.Name = "LBL_114"
        Me.LBL_114.Size = New System.Drawing.Size(390, 20)
        Me.TXT_114.Location = New System.Drawing.Point(402, 382)
        Me.TXT_114.Name = "TXT_114"
        Me.TXT_114.Size = New System.Drawing.Size(80, 20)
        Me.TXT_114.TabIndex = 114
        Me.LBL_115.Location = New System.Drawing.Point(6, 416)
        Me.LBL_115.Name = "LBL_115"
        Me.LBL_115.Size = New System.Drawing.Size(390, 20)
        Me.TXT_115.Location = New System.Drawing.Point(402, 413)
        Me.TXT_115.Name = "TXT_115"
        Me.TXT_115.Size = New System.Drawing.Size(80, 20)
        Me.TXT_115.TabIndex = 115
        Me.LBL_116.Location = New System.Drawing.Point(6, 447)
        Me.LBL_116.Name = "LBL_116"
        Me.LBL_116.Size = New System.Drawing.Size(390, 20)
        Me.TXT_116.Location = New System.Drawing.Point(402, 444)
        Me.TXT_116.Name = "TXT_116"
        Me.TXT_116.Size = New System.Drawing.Size(80, 20)
        Me.TXT_116.TabIndex = 116
        Me.LBL_117.Location = New System.Drawing.Point(6, 478)
        Me.LBL_117.Name = "LBL_117"
        Me.LBL_117.Size = New System.Drawing.Size(390, 20)
        Me.TXT_117.Location = New System.Drawing.Point(402, 475)
        Me.TXT_117.Name = "TXT_117"
        Me.TXT_117.Size = New System.Drawing.Size(80, 20)
        Me.TXT_117.TabIndex = 117
        Me.LBL_118.Location = New System.Drawing.Point(6, 509)
        Me.LBL_118.Name = "LBL_118"
        Me.LBL_118.Size = New System.Drawing.Size(390, 20)
        Me.TXT_118.Location = New System.Drawing.Point(402, 506)
        Me.TXT_118.Name = "TXT_118"
        Me.TXT_118.Size = New System.Drawing.Size(80, 20)
        Me.TXT_118.TabIndex = 118
        Me.LBL_119.Location = New System.Drawing.Point(496, 13)
        Me.LBL_119.Name = "LBL_119"
        Me.LBL_119.Size = New System.Drawing.Size(390, 20)
        Me.TXT_119.Location = New System.Drawing.Point(892, 10)
        Me.TXT_119.Name = "TXT_119"
        Me.TXT_119.Size = New System.Drawing.Size(80, 20)
        Me.TXT_119.TabIndex = 119
        Me.LBL_120.Location = New System.Drawing.Point(496, 44)
        Me.LBL_120.Name = "LBL_120"
        Me.LBL_120.Size = New System.Drawing.Size(390, 20)
        Me.TXT_120.Location = New System.Drawing.Point(892, 41)
        Me.TXT_120.Name = "TXT_120"
        Me.TXT_120.Size = New System.Drawing.Size(80, 20)
        Me.TXT_120.TabIndex = 120
        Me.LBL_121.Location = New System.Drawing.Point(496, 75)
        Me.LBL_121.Name = "LBL_121"
        Me.LBL_121.Size = New System.Drawing.Size(390, 20)
        Me.TXT_121.Location = New System.Drawing.Point(892, 72)
        Me.TXT_121.Name = "TXT_121"
        Me.TXT_121.Size = New System.Drawing.Size(80, 20)
        Me.TXT_121.TabIndex = 121
        Me.LBL_122.Location = New System.Drawing.Point(496, 106)
        Me.LBL_122.Name = "LBL_122"
        Me.LBL_122.Size = New System.Drawing.Size(390, 20)
        Me.TXT_122.Location = New System.Drawing.Point(892, 103)
        Me.TXT_122.Name = "TXT_122"
        Me.TXT_122.Size = New System.Drawing.Size(80, 20)
        Me.TXT_122.TabIndex = 122
        Me.LBL_123.Location = New System.Drawing.Point(496, 137)
        Me.LBL_123.Name = "LBL_123"
        Me.LBL_123.Size = New System.Drawing.Size(390, 20)
        Me.TXT_123.Location = New System.Drawing.Point(892, 134)
        Me.TXT_123.Name = "TXT_123"
        Me.TXT_123.Size = New System.Drawing.Size(80, 20)
        Me.TXT_123.TabIndex = 123
        Me.LBL_124.Location = New System.Drawing.Point(496, 168)
        Me.LBL_124.Name = "LBL_124"
        Me.LBL_124.Size = New System.Drawing.Size(390, 20)
        Me.TXT_124.Location = New System.Drawing.Point(892, 165)
        Me.TXT_124.Name = "TXT_124"
        Me.TXT_124.Size = New System.Drawing.Size(80, 20)
        Me.TXT_124.TabIndex = 124
        Me.LBL_125.Location = New System.Drawing.Point(496, 199)
        Me.LBL_125.Name = "LBL_125"
        Me.LBL_125.Size = New System.Drawing.Size(390, 20)
        Me.TXT_125.Location = New System.Drawing.Point(892, 196)
        Me.TXT_125.Name = "TXT_125"
        Me.TXT_125.Size = New System.Drawing.Size(80, 20)
        Me.TXT_125.TabIndex = 125
        Me.LBL_126.Location = New System.Drawing.Point(496, 230)
        Me.LBL_126.Name = "LBL_126"
        Me.LBL_126.Size = New System.Drawing.Size(390, 20)
        Me.TXT_126.Location = New System.Drawing.Point(892, 227)
        Me.TXT_126.Name = "TXT_126"
        Me.TXT_126.Size = New System.Drawing.Size(80, 20)
        Me.TXT_126.TabIndex = 126
        Me.LBL_127.Location = New System.Drawing.Point(496, 261)
        Me.LBL_127.Name = "LBL_127"
        Me.LBL_127.Size = New System.Drawing.Size(390, 20)
        Me.TXT_127.Location = New System.Drawing.Point(892, 258)
        Me.TXT_127.Name = "TXT_127"
        Me.TXT_127.Size = New System.Drawing.Size(80, 20)
        Me.TXT_127.TabIndex = 127
        Me.LBL_128.Location = New System.Drawing.Point(496, 292)
        Me.LBL_128.Name = "LBL_128"
        Me.LBL_128.Size = New System.Drawing.Size(390, 20)
        Me.TXT_128.Location = New System.Drawing.Point(892, 289)
        Me.TXT_128.Name = "TXT_128"
        Me.TXT_128.Size = New System.Drawing.Size(80, 20)
        Me.TXT_128.TabIndex = 128
        Me.LBL_129.Location = New System.Drawing.Point(496, 323)
        Me.LBL_129.Name = "LBL_129"
        Me.LBL_129.Size = New System.Drawing.Size(390, 20)
        Me.TXT_129.Location = New System.Drawing.Point(892, 320)
        Me.TXT_129.Name = "TXT_129"
        Me.TXT_129.Size = New System.Drawing.Size(80, 20)
        Me.TXT_129.TabIndex = 129
        Me.LBL_130.Location = New System.Drawing.Point(496, 354)
        Me.LBL_130.Name = "LBL_130"
        Me.LBL_130.Size = New System.Drawing.Size(390, 20)
        Me.TXT_130.Location = New System.Drawing.Point(892, 351)
        Me.TXT_130.Name = "TXT_130"
        Me.TXT_130.Size = New System.Drawing.Size(80, 20)
        Me.TXT_130.TabIndex = 130
        Me.LBL_131.Location = New System.Drawing.Point(496, 385)
        Me.LBL_131.Name = "LBL_131"
        Me.LBL_131.Size = New System.Drawing.Size(390, 20)
        Me.TXT_131.Location = New System.Drawing.Point(892, 382)
        Me.TXT_131.Name = "TXT_131"
        Me.TXT_131.Size = New System.Drawing.Size(80, 20)
        Me.TXT_131.TabIndex = 131
        Me.LBL_132.Location = New System.Drawing.Point(496, 416)
        Me.LBL_132.Name = "LBL_132"
        Me.LBL_132.Size = New System.Drawing.Size(390, 20)
        Me.TXT_132.Location = New System.Drawing.Point(892, 413)
        Me.TXT_132.Name = "TXT_132"
        Me.TXT_132.Size = New System.Drawing.Size(80, 20)
        Me.TXT_132.TabIndex = 132
        Me.LBL_133.Location = New System.Drawing.Point(496, 447)
        Me.LBL_133.Name = "LBL_133"
        Me.LBL_133.Size = New System.Drawing.Size(390, 20)
        Me.TXT_133.Location = New System.Drawing.Point(892, 444)
        Me.TXT_133.Name = "TXT_133"
        Me.TXT_133.Size = New System.Drawing.Size(80, 20)
        Me.TXT_133.TabIndex = 133
        Me.LBL_134.Location = New System.Drawing.Point(496, 478)
        Me.LBL_134.Name = "LBL_134"
        Me.LBL_134.Size = New System.Drawing.Size(390, 20)
        Me.TXT_134.Location = New System.Drawing.Point(892, 475)
        Me.TXT_134.Name = "TXT_134"
        Me.TXT_134.Size = New System.Drawing.Size(80, 20)
        Me.TXT_134.TabIndex = 134
        Me.LBL_135.Location = New System.Drawing.Point(496, 509)
        Me.LBL_135.Name = "LBL_135"
        Me.LBL_135.Size = New System.Drawing.Size(390, 20)
        Me.TXT_135.Location = New System.Drawing.Point(892, 506)
        Me.TXT_135.Name = "TXT_135"
        Me.TXT_135.Size = New System.Drawing.Size(80, 20)
        Me.TXT_135.TabIndex = 135
        Me.LBL_136.Location = New System.Drawing.Point(6, 13)
        Me.LBL_136.Name = "LBL_136"
        Me.LBL_136.Size = New System.Drawing.Size(390, 20)
        Me.TXT_136.Location = New System.Drawing.Point(402, 10)
        Me.TXT_136.Name = "TXT_136"
        Me.TXT_136.Size = New System.Drawing.Size(80, 20)
        Me.TXT_136.TabIndex = 136
        Me.LBL_137.Location = New System.Drawing.Point(6, 44)
        Me.LBL_137.Name = "LBL_137"
        Me.LBL_137.Size = New System.Drawing.Size(390, 20)
        Me.TXT_137.Location = New System.Drawing.Point(402, 41)
        Me.TXT_137.Name = "TXT_137"
        Me.TXT_137.Size = New System.Drawing.Size(80, 20)
        Me.TXT_137.TabIndex = 137
        Me.LBL_138.Location = New System.Drawing.Point(6, 75)
        Me.LBL_138.Name = "LBL_138"
        Me.LBL_138.Size = New System.Drawing.Size(390, 20)
        Me.TXT_138.Location = New System.Drawing.Point(402, 72)
        Me.TXT_138.Name = "TXT_138"
        Me.TXT_138.Size = New System.Drawing.Size(80, 20)
        Me.TXT_138.TabIndex = 138
        Me.LBL_139.Location = New System.Drawing.Point(6, 106)
        Me.LBL_139.Name = "LBL_139"
        Me.LBL_139.Size = New System.Drawing.Size(390, 20)
        Me.TXT_139.Location = New System.Drawing.Point(402, 103)
        Me.TXT_139.Name = "TXT_139"
        Me.TXT_139.Size = New System.Drawing.Size(80, 20)
        Me.TXT_139.TabIndex = 139
        Me.LBL_140.Location = New System.Drawing.Point(6, 137)
        Me.LBL_140.Name = "LBL_140"
        Me.LBL_140.Size = New System.Drawing.Size(390, 20)
        Me.TXT_140.Location = New System.Drawing.Point(402, 134)
        Me.TXT_140.Name = "TXT_140"
        Me.TXT_140.Size = New System.Drawing.Size(80, 20)
        Me.TXT_140.TabIndex = 140
        Me.LBL_141.Location = New System.Drawing.Point(6, 168)
        Me.LBL_141.Name = "LBL_141"
        Me.LBL_141.Size = New System.Drawing.Size(390, 20)
        Me.TXT_141.Location = New System.Drawing.Point(402, 165)
        Me.TXT_141.Name = "TXT_141"
        Me.TXT_141.Size = New System.Drawing.Size(80, 20)
        Me.TXT_141.TabIndex = 141
        Me.LBL_142.Location = New System.Drawing.Point(6, 199)
        Me.LBL_142.Name = "LBL_142"
        Me.LBL_142.Size = New System.Drawing.Size(390, 20)
        Me.TXT_142.Location = New System.Drawing.Point(402, 196)
        Me.TXT_142.Name = "TXT_142"
        Me.TXT_142.Size = New System.Drawing.Size(80, 20)
        Me.TXT_142.TabIndex = 142
        Me.LBL_143.Location = New System.Drawing.Point(6, 230)
        Me.LBL_143.Name = "LBL_143"
        Me.LBL_143.Size = New System.Drawing.Size(390, 20)
        Me.TXT_143.Location = New System.Drawing.Point(402, 227)
        Me.TXT_143.Name = "TXT_143"
        Me.TXT_143.Size = New System.Drawing.Size(80, 20)
        Me.TXT_143.TabIndex = 143
        Me.LBL_144.Location = New System.Drawing.Point(6, 261)
        Me.LBL_144.Name = "LBL_144"
        Me.LBL_144.Size = New System.Drawing.Size(390, 20)
        Me.TXT_144.Location = New System.Drawing.Point(402, 258)
        Me.TXT_144.Name = "TXT_144"
        Me.TXT_144.Size = New System.Drawing.Size(80, 20)
        Me.TXT_144.TabIndex = 144
        Me.LBL_145.Location = New System.Drawing.Point(6, 292)
        Me.LBL_145.Name = "LBL_145"
        Me.LBL_145.Size = New System.Drawing.Size(390, 20)
        Me.TXT_145.Location = New System.Drawing.Point(402, 289)
        Me.TXT_145.Name = "TXT_145"
        Me.TXT_145.Size = New System.Drawing.Size(80, 20)
        Me.TXT_145.TabIndex = 145
        Me.LBL_146.Location = New System.Drawing.Point(6, 323)
        Me.LBL_146.Name = "LBL_146"
        Me.LBL_146.Size = New System.Drawing.Size(390, 20)
        Me.TXT_146.Location = New System.Drawing.Point(402, 320)
        Me.TXT_146.Name = "TXT_146"
        Me.TXT_146.Size = New System.Drawing.Size(80, 20)
        Me.TXT_146.TabIndex = 146
        Me.LBL_147.Location = New System.Drawing.Point(6, 354)
        Me.LBL_147.Name = "LBL_147"
        Me.LBL_147.Size = New System.Drawing.Size(390, 20)
        Me.TXT_147.Location = New System.Drawing.Point(402, 351)
        Me.TXT_147.Name = "TXT_147"
        Me.TXT_147.Size = New System.Drawing.Size(80, 20)
        Me.TXT_147.TabIndex = 147
        Me.LBL_148.Location = New System.Drawing.Point(6, 385)
        Me.LBL_148.Name = "LBL_148"
        Me.LBL_148.Size = New System.Drawing.Size(390, 20)
        Me.TXT_148.Location = New System.Drawing.Point(402, 382)
        Me.TXT_148.Name = "TXT_148"
        Me.TXT_148.Size = New System.Drawing.Size(80, 20)
        Me.TXT_148.TabIndex = 148
        Me.LBL_149.Location = New System.Drawing.Point(6, 416)
        Me.LBL_149.Name = "LBL_149"
        Me.LBL_149.Size = New System.Drawing.Size(390, 20)
        Me.TXT_149.Location = New System.Drawing.Point(402, 413)
        Me.TXT_149.Name = "TXT_149"
        Me.TXT_149.Size = New System.Drawing.Size(80, 20)
        Me.TXT_149.TabIndex = 149
        Me.LBL_150.Location = New System.Drawing.Point(6, 447)
        Me.LBL_150.Name = "LBL_150"
        Me.LBL_150.Size = New System.Drawing.Size(390, 20)
        Me.TXT_150.Location = New System.Drawing.Point(402, 444)
        Me.TXT_150.Name = "TXT_150"
        Me.TXT_150.Size = New System.Drawing.Size(80, 20)
        Me.TXT_150.TabIndex = 150
        Me.LBL_151.Location = New System.Drawing.Point(6, 478)
        Me.LBL_151.Name = "LBL_151"
        Me.LBL_151.Size = New System.Drawing.Size(390, 20)
        Me.TXT_151.Location = New System.Drawing.Point(402, 475)
        Me.TXT_151.Name = "TXT_151"
        Me.TXT_151.Size = New System.Drawing.Size(80, 20)
        Me.TXT_151.TabIndex = 151
        Me.LBL_152.Location = New System.Drawing.Point(6, 509)
        Me.LBL_152.Name = "LBL_152"
        Me.LBL_152.Size = New System.Drawing.Size(390, 20)
        Me.TXT_152.Location = New System.Drawing.Point(402, 506)
        Me.TXT_152.Name = "TXT_152"
        Me.TXT_152.Size = New System.Drawing.Size(80, 20)
        Me.TXT_152.TabIndex = 152
        Me.LBL_153.Location = New System.Drawing.Point(496, 13)
        Me.LBL_153.Name = "LBL_153"
        Me.LBL_153.Size = New System.Drawing.Size(390, 20)
        Me.TXT_153.Location = New System.Drawing.Point(892, 10)
        Me.TXT_153.Name = "TXT_153"
        Me.TXT_153.Size = New System.Drawing.Size(80, 20)
        Me.TXT_153.TabIndex = 153
        Me.LBL_154.Location = New System.Drawing.Point(496, 44)
        Me.LBL_154.Name = "LBL_154"
        Me.LBL_154.Size = New System.Drawing.Size(390, 20)
        Me.TXT_154.Location = New System.Drawing.Point(892, 41)
        Me.TXT_154.Name = "TXT_154"
        Me.TXT_154.Size = New System.Drawing.Size(80, 20)
        Me.TXT_154.TabIndex = 154
        Me.LBL_155.Location = New System.Drawing.Point(496, 75)
        Me.LBL_155.Name = "LBL_155"
        Me.LBL_155.Size = New System.Drawing.Size(390, 20)
        Me.TXT_155.Location = New System.Drawing.Point(892, 72)
        Me.TXT_155.Name = "TXT_155"
        Me.TXT_155.Size = New System.Drawing.Size(80, 20)
        Me.TXT_155.TabIndex = 155
        Me.LBL_156.Location = New System.Drawing.Point(496, 106)
        Me.LBL_156.Name = "LBL_156"
        Me.LBL_156.Size = New System.Drawing.Size(390, 20)
        Me.TXT_156.Location = New System.Drawing.Point(892, 103)
        Me.TXT_156.Name = "TXT_156"
        Me.TXT_156.Size = New System.Drawing.Size(80, 20)
        Me.TXT_156.TabIndex = 156
        Me.LBL_157.Location = New System.Drawing.Point(496, 137)
        Me.LBL_157.Name = "LBL_157"
        Me.LBL_157.Size = New System.Drawing.Size(390, 20)
        Me.TXT_157.Location = New System.Drawing.Point(892, 134)
        Me.TXT_157.Name = "TXT_157"
        Me.TXT_157.Size = New System.Drawing.Size(80, 20)
        Me.TXT_157.TabIndex = 157
        Me.LBL_158.Location = New System.Drawing.Point(496, 168)
        Me.LBL_158.Name = "LBL_158"
        Me.LBL_158.Size = New System.Drawing.Size(390, 20)
        Me.TXT_158.Location = New System.Drawing.Point(892, 165)
        Me.TXT_158.Name = "TXT_158"
        Me.TXT_158.Size = New System.Drawing.Size(80, 20)
        Me.TXT_158.TabIndex = 158
        Me.LBL_159.Location = New System.Drawing.Point(496, 199)
        Me.LBL_159.Name = "LBL_159"
        Me.LBL_159.Size = New System.Drawing.Size(390, 20)
        Me.TXT_159.Location = New System.Drawing.Point(892, 196)
        Me.TXT_159.Name = "TXT_159"
        Me.TXT_159.Size = New System.Drawing.Size(80, 20)
        Me.TXT_159.TabIndex = 159
        Me.LBL_160.Location = New System.Drawing.Point(496, 230)
        Me.LBL_160.Name = "LBL_160"
        Me.LBL_160.Size = New System.Drawing.Size(390, 20)
        Me.TXT_160.Location = New System.Drawing.Point(892, 227)
        Me.TXT_160.Name = "TXT_160"
        Me.TXT_160.Size = New System.Drawing.Size(80, 20)
        Me.TXT_160.TabIndex = 160
        Me.LBL_161.Location = New System.Drawing.Point(496, 261)
        Me.LBL_161.Name = "LBL_161"
        Me.LBL_161.Size = New System.Drawing.Size(390, 20)
        Me.TXT_161.Location = New System.Drawing.Point(892, 258)
        Me.TXT_161.Name = "TXT_161"
        Me.TXT_161.Size = New System.Drawing.Size(80, 20)
        Me.TXT_161.TabIndex = 161
        Me.LBL_162.Location = New System.Drawing.Point(496, 292)
        Me.LBL_162.Name = "LBL_162"
        Me.LBL_162.Size = New System.Drawing.Size(390, 20)
        Me.TXT_162.Location = New System.Drawing.Point(892, 289)
        Me.TXT_162.Name = "TXT_162"
        Me.TXT_162.Size = New System.Drawing.Size(80, 20)
        Me.TXT_162.TabIndex = 162
        Me.LBL_163.Location = New System.Drawing.Point(496, 323)
        Me.LBL_163.Name = "LBL_163"
        Me.LBL_163.Size = New System.Drawing.Size(390, 20)
        Me.TXT_163.Location = New System.Drawing.Point(892, 320)
        Me.TXT_163.Name = "TXT_163"
        Me.TXT_163.Size = New System.Drawing.Size(80, 20)
        Me.TXT_163.TabIndex = 163
        Me.LBL_164.Location = New System.Drawing.Point(496, 354)
        Me.LBL_164.Name = "LBL_164"
        Me.LBL_164.Size = New System.Drawing.Size(390, 20)
        Me.TXT_164.Location = New System.Drawing.Point(892, 351)
        Me.TXT_164.Name = "TXT_164"
        Me.TXT_164.Size = New System.Drawing.Size(80, 20)
        Me.TXT_164.TabIndex = 164
        Me.LBL_165.Location = New System.Drawing.Point(496, 385)
        Me.LBL_165.Name = "LBL_165"
        Me.LBL_165.Size = New System.Drawing.Size(390, 20)
        Me.TXT_165.Location = New System.Drawing.Point(892, 382)
        Me.TXT_165.Name = "TXT_165"
        Me.TXT_165.Size = New System.Drawing.Size(80, 20)
        Me.TXT_165.TabIndex = 165
        Me.LBL_166.Location = New System.Drawing.Point(496, 416)
        Me.LBL_166.Name = "LBL_166"
        Me.LBL_166.Size = New System.Drawing.Size(390, 20)
        Me.TXT_166.Location = New System.Drawing.Point(892, 413)
        Me.TXT_166.Name = "TXT_166"
        Me.TXT_166.Size = New System.Drawing.Size(80, 20)
        Me.TXT_166.TabIndex = 166
        Me.LBL_167.Location = New System.Drawing.Point(496, 447)
        Me.LBL_167.Name = "LBL_167"
        Me.LBL_167.Size = New System.Drawing.Size(390, 20)
        Me.TXT_167.Location = New System.Drawing.Point(892, 444)
        Me.TXT_167.Name = "TXT_167"
        Me.TXT_167.Size = New System.Drawing.Size(80, 20)
        Me.TXT_167.TabIndex = 167
        Me.LBL_168.Location = New System.Drawing.Point(496, 478)
        Me.LBL_168.Name = "LBL_168"
        Me.LBL_168.Size = New System.Drawing.Size(390, 20)
        Me.TXT_168.Location = New System.Drawing.Point(892, 475)
        Me.TXT_168.Name = "TXT_168"
        Me.TXT_168.Size = New System.Drawing.Size(80, 20)
        Me.TXT_168.TabIndex = 168
        Me.LBL_169.Location = New System.Drawing.Point(496, 509)
        Me.LBL_169.Name = "LBL_169"
        Me.LBL_169.Size = New System.Drawing.Size(390, 20)
        Me.TXT_169.Location = New System.Drawing.Point(892, 506)
        Me.TXT_169.Name = "TXT_169"
        Me.TXT_169.Size = New System.Drawing.Size(80, 20)
        Me.TXT_169.TabIndex = 169
        Me.LBL_170.Location = New System.Drawing.Point(6, 13)
        Me.LBL_170.Name = "LBL_170"
        Me.LBL_170.Size = New System.Drawing.Size(390, 20)
        Me.TXT_170.Location = New System.Drawing.Point(402, 10)
        Me.TXT_170.Name = "TXT_170"
        Me.TXT_170.Size = New System.Drawing.Size(80, 20)
        Me.TXT_170.TabIndex = 170
        Me.LBL_171.Location = New System.Drawing.Point(6, 44)
        Me.LBL_171.Name = "LBL_171"
        Me.LBL_171.Size = New System.Drawing.Size(390, 20)
        Me.TXT_171.Location = New System.Drawing.Point(402, 41)
        Me.TXT_171.Name = "TXT_171"
        Me.TXT_171.Size = New System.Drawing.Size(80, 20)
        Me.TXT_171.TabIndex = 171
        Me.LBL_172.Location = New System.Drawing.Point(6, 75)
        Me.LBL_172.Name = "LBL_172"
        Me.LBL_172.Size = New System.Drawing.Size(390, 20)
        Me.TXT_172.Location = New System.Drawing.Point(402, 72)
        Me.TXT_172.Name = "TXT_172"
        Me.TXT_172.Size = New System.Drawing.Size(80, 20)
        Me.TXT_172.TabIndex = 172
        Me.LBL_173.Location = New System.Drawing.Point(6, 106)
        Me.LBL_173.Name = "LBL_173"
        Me.LBL_173.Size = New System.Drawing.Size(390, 20)
        Me.TXT_173.Location = New System.Drawing.Point(402, 103)
        Me.TXT_173.Name = "TXT_173"
        Me.TXT_173.Size = New System.Drawing.Size(80, 20)
        Me.TXT_173.TabIndex = 173
        Me.LBL_174.Location = New System.Drawing.Point(6, 137)
        Me.LBL_174.Name = "LBL_174"
        Me.LBL_174.Size = New System.Drawing.Size(390, 20)
        Me.TXT_174.Location = New System.Drawing.Point(402, 134)
        Me.TXT_174.Name = "TXT_174"
        Me.TXT_174.Size = New System.Drawing.Size(80, 20)
        Me.TXT_174.TabIndex = 174
        Me.LBL_175.Location = New System.Drawing.Point(6, 168)
        Me.LBL_175.Name = "LBL_175"
        Me.LBL_175.Size = New System.Drawing.Size(390, 20)
        Me.TXT_175.Location = New System.Drawing.Point(402, 165)
        Me.TXT_175.Name = "TXT_175"
        Me.TXT_175.Size = New System.Drawing.Size(80, 20)
        Me.TXT_175.TabIndex = 175
        Me.LBL_176.Location = New System.Drawing.Point(6, 199)
        Me.LBL_176.Name = "LBL_176"
        Me.LBL_176.Size = New System.Drawing.Size(390, 20)
        Me.TXT_176.Location = New System.Drawing.Point(402, 196)
        Me.TXT_176.Name = "TXT_176"
        Me.TXT_176.Size = New System.Drawing.Size(80, 20)
        Me.TXT_176.TabIndex = 176
        Me.LBL_177.Location = New System.Drawing.Point(6, 230)
        Me.LBL_177.Name = "LBL_177"
        Me.LBL_177.Size = New System.Drawing.Size(390, 20)
        Me.TXT_177.Location = New System.Drawing.Point(402, 227)
        Me.TXT_177.Name = "TXT_177"
        Me.TXT_177.Size = New System.Drawing.Size(80, 20)
        Me.TXT_177.TabIndex = 177
        Me.LBL_178.Location = New System.Drawing.Point(6, 261)
        Me.LBL_178.Name = "LBL_178"
        Me.LBL_178.Size = New System.Drawing.Size(390, 20)
        Me.TXT_178.Location = New System.Drawing.Point(402, 258)
        Me.TXT_178.Name = "TXT_178"
        Me.TXT_178.Size = New System.Drawing.Size(80, 20)
        Me.TXT_178.TabIndex = 178
        Me.LBL_179.Location = New System.Drawing.Point(6, 292)
        Me.LBL_179.Name = "LBL_179"
        Me.LBL_179.Size = New System.Drawing.Size(390, 20)
        Me.TXT_179.Location = New System.Drawing.Point(402, 289)
        Me.TXT_179.Name = "TXT_179"
        Me.TXT_179.Size = New System.Drawing.Size(80, 20)
        Me.TXT_179.TabIndex = 179
        Me.LBL_180.Location = New System.Drawing.Point(6, 323)
        Me.LBL_180.Name = "LBL_180"
        Me.LBL_180.Size = New System.Drawing.Size(390, 20)
        Me.TXT_180.Location = New System.Drawing.Point(402, 320)
        Me.TXT_180.Name = "TXT_180"
        Me.TXT_180.Size = New System.Drawing.Size(80, 20)
        Me.TXT_180.TabIndex = 180
        Me.LBL_181.Location = New System.Drawing.Point(6, 354)
        Me.LBL_181.Name = "LBL_181"
        Me.LBL_181.Size = New System.Drawing.Size(390, 20)
        Me.TXT_181.Location = New System.Drawing.Point(402, 351)
        Me.TXT_181.Name = "TXT_181"
        Me.TXT_181.Size = New System.Drawing.Size(80, 20)
        Me.TXT_181.TabIndex = 181
        Me.LBL_182.Location = New System.Drawing.Point(6, 385)
        Me.LBL_182.Name = "LBL_182"
        Me.LBL_182.Size = New System.Drawing.Size(390, 20)
        Me.TXT_182.Location = New System.Drawing.Point(402, 382)
        Me.TXT_182.Name = "TXT_182"
        Me.TXT_182.Size = New System.Drawing.Size(80, 20)
        Me.TXT_182.TabIndex = 182
        Me.LBL_183.Location = New System.Drawing.Point(6, 416)
        Me.LBL_183.Name = "LBL_183"
        Me.LBL_183.Size = New System.Drawing.Size(390, 20)
        Me.TXT_183.Location = New System.Drawing.Point(402, 413)
        Me.TXT_183.Name = "TXT_183"
        Me.TXT_183.Size = New System.Drawing.Size(80, 20)
        Me.TXT_183.TabIndex = 183
        Me.LBL_184.Location = New System.Drawing.Point(6, 447)
        Me.LBL_184.Name = "LBL_184"
        Me.LBL_184.Size = New System.Drawing.Size(390, 20)
        Me.TXT_184.Location = New System.Drawing.Point(402, 444)
        Me.TXT_184.Name = "TXT_184"
        Me.TXT_184.Size = New System.Drawing.Size(80, 20)
        Me.TXT_184.TabIndex = 184
        Me.LBL_185.Location = New System.Drawing.Point(6, 478)
        Me.LBL_185.Name = "LBL_185"
        Me.LBL_185.Size = New System.Drawing.Size(390, 20)
        Me.TXT_185.Location = New System.Drawing.Point(402, 475)
        Me.TXT_185.Name = "TXT_185"
        Me.TXT_185.Size = New System.Drawing.Size(80, 20)
        Me.TXT_185.TabIndex = 185
        Me.LBL_186.Location = New System.Drawing.Point(6, 509)
        Me.LBL_186.Name = "LBL_186"
        Me.LBL_186.Size = New System.Drawing.Size(390, 20)
        Me.TXT_186.Location = New System.Drawing.Point(402, 506)
        Me.TXT_186.Name = "TXT_186"
        Me.TXT_186.Size = New System.Drawing.Size(80, 20)
        Me.TXT_186.TabIndex = 186
        Me.LBL_187.Location = New System.Drawing.Point(496, 13)
        Me.LBL_187.Name = "LBL_187"
        Me.LBL_187.Size = New System.Drawing.Size(390, 20)
        Me.TXT_187.Location = New System.Drawing.Point(892, 10)
        Me.TXT_187.Name = "TXT_187"
        Me.TXT_187.Size = New System.Drawing.Size(80, 20)
        Me.TXT_187.TabIndex = 187
        Me.LBL_188.Location = New System.Drawing.Point(496, 44)
        Me.LBL_188.Name = "LBL_188"
        Me.LBL_188.Size = New System.Drawing.Size(390, 20)
        Me.TXT_188.Location = New System.Drawing.Point(892, 41)
        Me.TXT_188.Name = "TXT_188"
        Me.TXT_188.Size = New System.Drawing.Size(80, 20)
        Me.TXT_188.TabIndex = 188
        Me.LBL_189.Location = New System.Drawing.Point(496, 75)
        Me.LBL_189.Name = "LBL_189"
        Me.LBL_189.Size = New System.Drawing.Size(390, 20)
        Me.TXT_189.Location = New System.Drawing.Point(892, 72)
        Me.TXT_189.Name = "TXT_189"
        Me.TXT_189.Size = New System.Drawing.Size(80, 20)
        Me.TXT_189.TabIndex = 189
        Me.LBL_190.Location = New System.Drawing.Point(496, 106)
        Me.LBL_190.Name = "LBL_190"
        Me.LBL_190.Size = New System.Drawing.Size(390, 20)
        Me.TXT_190.Location = New System.Drawing.Point(892, 103)
        Me.TXT_190.Name = "TXT_190"
        Me.TXT_190.Size = New System.Drawing.Size(80, 20)
        Me.TXT_190.TabIndex = 190
        Me.LBL_191.Location = New System.Drawing.Point(496, 137)
        Me.LBL_191.Name = "LBL_191"
        Me.LBL_191.Size = New System.Drawing.Size(390, 20)
        Me.TXT_191.Location = New System.Drawing.Point(892, 134)
        Me.TXT_191.Name = "TXT_191"
        Me.TXT_191.Size = New System.Drawing.Size(80, 20)
        Me.TXT_191.TabIndex = 191
        Me.LBL_192.Location = New System.Drawing.Point(496, 168)
        Me.LBL_192.Name = "LBL_192"
        Me.LBL_192.Size = New System.Drawing.Size(390, 20)
        Me.TXT_192.Location = New System.Drawing.Point(892, 165)
        Me.TXT_192.Name = "TXT_192"
        Me.TXT_192.Size = New System.Drawing.Size(80, 20)
        Me.TXT_192.TabIndex = 192
        Me.LBL_193.Location = New System.Drawing.Point(496, 199)
        Me.LBL_193.Name = "LBL_193"
        Me.LBL_193.Size = New System.Drawing.Size(390, 20)
        Me.TXT_193.Location = New System.Drawing.Point(892, 196)
        Me.TXT_193.Name = "TXT_193"
        Me.TXT_193.Size = New System.Drawing.Size(80, 20)
        Me.TXT_193.TabIndex = 193
        Me.LBL_194.Location = New System.Drawing.Point(496, 230)
        Me.LBL_194.Name = "LBL_194"
        Me.LBL_194.Size = New System.Drawing.Size(390, 20)
        Me.TXT_194.Location = New System.Drawing.Point(892, 227)
        Me.TXT_194.Name = "TXT_194"
        Me.TXT_194.Size = New System.Drawing.Size(80, 20)
        Me.TXT_194.TabIndex = 194
        Me.LBL_195.Location = New System.Drawing.Point(496, 261)
        Me.LBL_195.Name = "LBL_195"
        Me.LBL_195.Size = New System.Drawing.Size(390, 20)
        Me.TXT_195.Location = New System.Drawing.Point(892, 258)
        Me.TXT_195.Name = "TXT_195"
        Me.TXT_195.Size = New System.Drawing.Size(80, 20)
        Me.TXT_195.TabIndex = 195
        Me.LBL_196.Location = New System.Drawing.Point(496, 292)
        Me.LBL_196.Name = "LBL_196"
        Me.LBL_196.Size = New System.Drawing.Size(390, 20)
        Me.TXT_196.Location = New System.Drawing.Point(892, 289)
        Me.TXT_196.Name = "TXT_196"
        Me.TXT_196.Size = New System.Drawing.Size(80, 20)
        Me.TXT_196.TabIndex = 196
        Me.LBL_197.Location = New System.Drawing.Point(496, 323)
        Me.LBL_197.Name = "LBL_197"
        Me.LBL_197.Size = New System.Drawing.Size(390, 20)
        Me.TXT_197.Location = New System.Drawing.Point(892, 320)
        Me.TXT_197.Name = "TXT_197"
        Me.TXT_197.Size = New System.Drawing.Size(80, 20)
        Me.TXT_197.TabIndex = 197
        Me.LBL_198.Location = New System.Drawing.Point(496, 354)
        Me.LBL_198.Name = "LBL_198"
        Me.LBL_198.Size = New System.Drawing.Size(390, 20)
        Me.TXT_198.Location = New System.Drawing.Point(892, 351)
        Me.TXT_198.Name = "TXT_198"
        Me.TXT_198.Size = New System.Drawing.Size(80, 20)
        Me.TXT_198.TabIndex = 198
        Me.LBL_199.Location = New System.Drawing.Point(496, 385)
        Me.LBL_199.Name = "LBL_199"
        Me.LBL_199.Size = New System.Drawing.Size(390, 20)
        Me.TXT_199.Location = New System.Drawing.Point(892, 382)
        Me.TXT_199.Name = "TXT_199"
        Me.TXT_199.Size = New System.Drawing.Size(80, 20)
        Me.TXT_199.TabIndex = 199
        Me.LBL_200.Location = New System.Drawing.Point(496, 416)
        Me.LBL_200.Name = "LBL_200"
        Me.LBL_200.Size = New System.Drawing.Size(390, 20)
        Me.TXT_200.Location = New System.Drawing.Point(892, 413)
        Me.TXT_200.Name = "TXT_200"
        Me.TXT_200.Size = New System.Drawing.Size(80, 20)
        Me.TXT_200.TabIndex = 200
        Me.LBL_201.Location = New System.Drawing.Point(496, 447)
        Me.LBL_201.Name = "LBL_201"
        Me.LBL_201.Size = New System.Drawing.Size(390, 20)
        Me.TXT_201.Location = New System.Drawing.Point(892, 444)
        Me.TXT_201.Name = "TXT_201"
        Me.TXT_201.Size = New System.Drawing.Size(80, 20)
        Me.TXT_201.TabIndex = 201
        Me.LBL_202.Location = New System.Drawing.Point(496, 478)
        Me.LBL_202.Name = "LBL_202"
        Me.LBL_202.Size = New System.Drawing.Size(390, 20)
        Me.TXT_202.Location = New System.Drawing.Point(892, 475)
        Me.TXT_202.Name = "TXT_202"
        Me.TXT_202.Size = New System.Drawing.Size(80, 20)
        Me.TXT_202.TabIndex = 202
        Me.LBL_203.Location = New System.Drawing.Point(496, 509)
        Me.LBL_203.Name = "LBL_203"
        Me.LBL_203.Size = New System.Drawing.Size(390, 20)
        Me.TXT_203.Location = New System.Drawing.Point(892, 506)
        Me.TXT_203.Name = "TXT_203"
        Me.TXT_203.Size = New System.Drawing.Size(80, 20)
        Me.TXT_203.TabIndex = 203
        Me.LBL_204.Location = New System.Drawing.Point(6, 13)
        Me.LBL_204.Name = "LBL_204"
        Me.LBL_204.Size = New System.Drawing.Size(390, 20)
        Me.TXT_204.Location = New System.Drawing.Point(402, 10)
        Me.TXT_204.Name = "TXT_204"
        Me.TXT_204.Size = New System.Drawing.Size(80, 20)
        Me.TXT_204.TabIndex = 204
        Me.LBL_205.Location = New System.Drawing.Point(6, 44)
        Me.LBL_205.Name = "LBL_205"
        Me.LBL_205.Size = New System.Drawing.Size(390, 20)
        Me.TXT_205.Location = New System.Drawing.Point(402, 41)
        Me.TXT_205.Name = "TXT_205"
        Me.TXT_205.Size = New System.Drawing.Size(80, 20)
        Me.TXT_205.TabIndex = 205
        Me.LBL_206.Location = New System.Drawing.Point(6, 75)
        Me.LBL_206.Name = "LBL_206"
        Me.LBL_206.Size = New System.Drawing.Size(390, 20)
        Me.TXT_206.Location = New System.Drawing.Point(402, 72)
        Me.TXT_206.Name = "TXT_206"
        Me.TXT_206.Size = New System.Drawing.Size(80, 20)
        Me.TXT_206.TabIndex = 206
        Me.LBL_207.Location = New System.Drawing.Point(6, 106)
        Me.LBL_207.Name = "LBL_207"
        Me.LBL_207.Size = New System.Drawing.Size(390, 20)
        Me.TXT_207.Location = New System.Drawing.Point(402, 103)
        Me.TXT_207.Name = "TXT_207"
        Me.TXT_207.Size = New System.Drawing.Size(80, 20)
        Me.TXT_207.TabIndex = 207
        Me.LBL_208.Location = New System.Drawing.Point(6, 137)
        Me.LBL_208.Name = "LBL_208"
        Me.LBL_208.Size = New System.Drawing.Size(390, 20)
        Me.TXT_208.Location = New System.Drawing.Point(402, 134)
        Me.TXT_208.Name = "TXT_208"
        Me.TXT_208.Size = New System.Drawing.Size(80, 20)
        Me.TXT_208.TabIndex = 208
        Me.LBL_209.Location = New System.Drawing.Point(6, 168)
        Me.LBL_209.Name = "LBL_209"
        Me.LBL_209.Size = New System.Drawing.Size(390, 20)
        Me.TXT_209.Location = New System.Drawing.Point(402, 165)
        Me.TXT_209.Name = "TXT_209"
        Me.TXT_209.Size = New System.Drawing.Size(80, 20)
        Me.TXT_209.TabIndex = 209
        Me.LBL_210.Location = New System.Drawing.Point(6, 199)
        Me.LBL_210.Name = "LBL_210"
        Me.LBL_210.Size = New System.Drawing.Size(390, 20)
        Me.TXT_210.Location = New System.Drawing.Point(402, 196)
        Me.TXT_210.Name = "TXT_210"
        Me.TXT_210.Size = New System.Drawing.Size(80, 20)
        Me.TXT_210.TabIndex = 210
        Me.LBL_211.Location = New System.Drawing.Point(6, 230)
        Me.LBL_211.Name = "LBL_211"
        Me.LBL_211.Size = New System.Drawing.Size(390, 20)
        Me.TXT_211.Location = New System.Drawing.Point(402, 227)
        Me.TXT_211.Name = "TXT_211"
        Me.TXT_211.Size = New System.Drawing.Size(80, 20)
        Me.TXT_211.TabIndex = 211
        Me.LBL_212.Location = New System.Drawing.Point(6, 261)
        Me.LBL_212.Name = "LBL_212"
        Me.LBL_212.Size = New System.Drawing.Size(390, 20)
        Me.TXT_212.Location = New System.Drawing.Point(402, 258)
        Me.TXT_212.Name = "TXT_212"
        Me.TXT_212.Size = New System.Drawing.Size(80, 20)
        Me.TXT_212.TabIndex = 212
        Me.LBL_213.Location = New System.Drawing.Point(6, 292)
        Me.LBL_213.Name = "LBL_213"
        Me.LBL_213.Size = New System.Drawing.Size(390, 20)
        Me.TXT_213.Location = New System.Drawing.Point(402, 289)
        Me.TXT_213.Name = "TXT_213"
        Me.TXT_213.Size = New System.Drawing.Size(80, 20)
        Me.TXT_213.TabIndex = 213
        Me.LBL_214.Location = New System.Drawing.Point(6, 323)
        Me.LBL_214.Name = "LBL_214"
        Me.LBL_214.Size = New System.Drawing.Size(390, 20)
        Me.TXT_214.Location = New System.Drawing.Point(402, 320)
        Me.TXT_214.Name = "TXT_214"
        Me.TXT_214.Size = New System.Drawing.Size(80, 20)
        Me.TXT_214.TabIndex = 214
        Me.LBL_215.Location = New System.Drawing.Point(6, 354)
        Me.LBL_215.Name = "LBL_215"
        Me.LBL_215.Size = New System.Drawing.Size(390, 20)
        Me.TXT_215.Location = New System.Drawing.Point(402, 351)
        Me.TXT_215.Name = "TXT_215"
        Me.TXT_215.Size = New System.Drawing.Size(80, 20)
        Me.TXT_215.TabIndex = 215
        Me.LBL_216.Location = New System.Drawing.Point(6, 385)
        Me.LBL_216.Name = "LBL_216"
        Me.LBL_216.Size = New System.Drawing.Size(390, 20)
        Me.TXT_216.Location = New System.Drawing.Point(402, 382)
        Me.TXT_216.Name = "TXT_216"
        Me.TXT_216.Size = New System.Drawing.Size(80, 20)
        Me.TXT_216.TabIndex = 216
        Me.LBL_217.Location = New System.Drawing.Point(6, 416)
        Me.LBL_217.Name = "LBL_217"
        Me.LBL_217.Size = New System.Drawing.Size(390, 20)
        Me.TXT_217.Location = New System.Drawing.Point(402, 413)
        Me.TXT_217.Name = "TXT_217"
        Me.TXT_217.Size = New System.Drawing.Size(80, 20)
        Me.TXT_217.TabIndex = 217
        Me.LBL_218.Location = New System.Drawing.Point(6, 447)
        Me.LBL_218.Name = "LBL_218"
        Me.LBL_218.Size = New System.Drawing.Size(390, 20)
        Me.TXT_218.Location = New System.Drawing.Point(402, 444)
        Me.TXT_218.Name = "TXT_218"
        Me.TXT_218.Size = New System.Drawing.Size(80, 20)
        Me.TXT_218.TabIndex = 218
        Me.LBL_219.Location = New System.Drawing.Point(6, 478)
        Me.LBL_219.Name = "LBL_219"
        Me.LBL_219.Size = New System.Drawing.Size(390, 20)
        Me.TXT_219.Location = New System.Drawing.Point(402, 475)
        Me.TXT_219.Name = "TXT_219"
        Me.TXT_219.Size = New System.Drawing.Size(80, 20)
        Me.TXT_219.TabIndex = 219
        Me.LBL_220.Location = New System.Drawing.Point(6, 509)
        Me.LBL_220.Name = "LBL_220"
        Me.LBL_220.Size = New System.Drawing.Size(390, 20)
        Me.TXT_220.Location = New System.Drawing.Point(402, 506)
        Me.TXT_220.Name = "TXT_220"
        Me.TXT_220.Size = New System.Drawing.Size(80, 20)
        Me.TXT_220.TabIndex = 220
        Me.LBL_221.Location = New System.Drawing.Point(496, 13)
        Me.LBL_221.Name = "LBL_221"
        Me.LBL_221.Size = New System.Drawing.Size(390, 20)
        Me.TXT_221.Location = New System.Drawing.Point(892, 10)
        Me.TXT_221.Name = "TXT_221"
        Me.TXT_221.Size = New System.Drawing.Size(80, 20)
        Me.TXT_221.TabIndex = 221
        Me.LBL_222.Location = New System.Drawing.Point(496, 44)
        Me.LBL_222.Name = "LBL_222"
        Me.LBL_222.Size = New System.Drawing.Size(390, 20)
        Me.TXT_222.Location = New System.Drawing.Point(892, 41)
        Me.TXT_222.Name = "TXT_222"
        Me.TXT_222.Size = New System.Drawing.Size(80, 20)
        Me.TXT_222.TabIndex = 222
        Me.LBL_223.Location = New System.Drawing.Point(496, 75)
        Me.LBL_223.Name = "LBL_223"
        Me.LBL_223.Size = New System.Drawing.Size(390, 20)
        Me.TXT_223.Location = New System.Drawing.Point(892, 72)
        Me.TXT_223.Name = "TXT_223"
        Me.TXT_223.Size = New System.Drawing.Size(80, 20)
        Me.TXT_223.TabIndex = 223
        Me.LBL_224.Location = New System.Drawing.Point(496, 106)
        Me.LBL_224.Name = "LBL_224"
        Me.LBL_224.Size = New System.Drawing.Size(390, 20)
        Me.TXT_224.Location = New System.Drawing.Point(892, 103)
        Me.TXT_224.Name = "TXT_224"
        Me.TXT_224.Size = New System.Drawing.Size(80, 20)
        Me.TXT_224.TabIndex = 224
        Me.LBL_225.Location = New System.Drawing.Point(496, 137)
        Me.LBL_225.Name = "LBL_225"
        Me.LBL_225.Size = New System.Drawing.Size(390, 20)
        Me.TXT_225.Location = New System.Drawing.Point(892, 134)
        Me.TXT_225.Name = "TXT_225"
        Me.TXT_225.Size = New System.Drawing.Size(80, 20)
        Me.TXT_225.TabIndex = 225
        Me.LBL_226.Location = New System.Drawing.Point(496, 168)
        Me.LBL_226.Name = "LBL_226"
        Me.LBL_226.Size = New System.Drawing.Size(390, 20)
        Me.TXT_226.Location = New System.Drawing.Point(892, 165)
        Me.TXT_226.Name = "TXT_226"
        Me.TXT_226.Size = New System.Drawing.Size(80, 20)
        Me.TXT_226.TabIndex = 226
        Me.LBL_227.Location = New System.Drawing.Point(496, 199)
        Me.LBL_227.Name = "LBL_227"
        Me.LBL_227.Size = New System.Drawing.Size(390, 20)
        Me.TXT_227.Location = New System.Drawing.Point(892, 196)
        Me.TXT_227.Name = "TXT_227"
        Me.TXT_227.Size = New System.Drawing.Size(80, 20)
        Me.TXT_227.TabIndex = 227
        Me.LBL_228.Location = New System.Drawing.Point(496, 230)
        Me.LBL_228.Name = "LBL_228"
        Me.LBL_228.Size = New System.Drawing.Size(390, 20)
        Me.TXT_228.Location = New System.Drawing.Point(892, 227)
        Me.TXT_228.Name = "TXT_228"
        Me.TXT_228.Size = New System.Drawing.Size(80, 20)
        Me.TXT_228.TabIndex = 228
        Me.LBL_229.Location = New System.Drawing.Point(496, 261)
        Me.LBL_229.Name = "LBL_229"
        Me.LBL_229.Size = New System.Drawing.Size(390, 20)
        Me.TXT_229.Location = New System.Drawing.Point(892, 258)
        Me.TXT_229.Name = "TXT_229"
        Me.TXT_229.Size = New System.Drawing.Size(80, 20)
        Me.TXT_229.TabIndex = 229
        Me.LBL_230.Location = New System.Drawing.Point(496, 292)
        Me.LBL_230.Name = "LBL_230"
        Me.LBL_230.Size = New System.Drawing.Size(390, 20)
        Me.TXT_230.Location = New System.Drawing.Point(892, 289)
        Me.TXT_230.Name = "TXT_230"
        Me.TXT_230.Size = New System.Drawing.Size(80, 20)
        Me.TXT_230.TabIndex = 230
        Me.LBL_231.Location = New System.Drawing.Point(496, 323)
        Me.LBL_231.Name = "LBL_231"
        Me.LBL_231.Size = New System.Drawing.Size(390, 20)
        Me.TXT_231.Location = New System.Drawing.Point(892, 320)
        Me.TXT_231.Name = "TXT_231"
        Me.TXT_231.Size = New System.Drawing.Size(80, 20)
        Me.TXT_231.TabIndex = 231
        Me.LBL_232.Location = New System.Drawing.Point(496, 354)
        Me.LBL_232.Name = "LBL_232"
        Me.LBL_232.Size = New System.Drawing.Size(390, 20)
        Me.TXT_232.Location = New System.Drawing.Point(892, 351)
        Me.TXT_232.Name = "TXT_232"
        Me.TXT_232.Size = New System.Drawing.Size(80, 20)
        Me.TXT_232.TabIndex = 232
        Me.LBL_233.Location = New System.Drawing.Point(496, 385)
        Me.LBL_233.Name = "LBL_233"
        Me.LBL_233.Size = New System.Drawing.Size(390, 20)
        Me.TXT_233.Location = New System.Drawing.Point(892, 382)
        Me.TXT_233.Name = "TXT_233"
        Me.TXT_233.Size = New System.Drawing.Size(80, 20)
        Me.TXT_233.TabIndex = 233
        Me.LBL_234.Location = New System.Drawing.Point(496, 416)
        Me.LBL_234.Name = "LBL_234"
        Me.LBL_234.Size = New System.Drawing.Size(390, 20)
        Me.TXT_234.Location = New System.Drawing.Point(892, 413)
        Me.TXT_234.Name = "TXT_234"
        Me.TXT_234.Size = New System.Drawing.Size(80, 20)
        Me.TXT_234.TabIndex = 234
        Me.LBL_235.Location = New System.Drawing.Point(496, 447)
        Me.LBL_235.Name = "LBL_235"
        Me.LBL_235.Size = New System.Drawing.Size(390, 20)
        Me.TXT_235.Location = New System.Drawing.Point(892, 444)
        Me.TXT_235.Name = "TXT_235"
        Me.TXT_235.Size = New System.Drawing.Size(80, 20)
        Me.TXT_235.TabIndex = 235
        Me.LBL_236.Location = New System.Drawing.Point(496, 478)
        Me.LBL_236.Name = "LBL_236"
        Me.LBL_236.Size = New System.Drawing.Size(390, 20)
        Me.TXT_236.Location = New System.Drawing.Point(892, 475)
        Me.TXT_236.Name = "TXT_236"
        Me.TXT_236.Size = New System.Drawing.Size(80, 20)
        Me.TXT_236.TabIndex = 236
        Me.LBL_237.Location = New System.Drawing.Point(496, 509)
        Me.LBL_237.Name = "LBL_237"
        Me.LBL_237.Size = New System.Drawing.Size(390, 20)
        Me.TXT_237.Location = New System.Drawing.Point(892, 506)
        Me.TXT_237.Name = "TXT_237"
        Me.TXT_237.Size = New System.Drawing.Size(80, 20)
        Me.TXT_237.TabIndex = 237
        Me.LBL_238.Location = New System.Drawing.Point(6, 13)
        Me.LBL_238.Name = "LBL_238"
        Me.LBL_238.Size = New System.Drawing.Size(390, 20)
        Me.TXT_238.Location = New System.Drawing.Point(402, 10)
        Me.TXT_238.Name = "TXT_238"
        Me.TXT_238.Size = New System.Drawing.Size(80, 20)
        Me.TXT_238.TabIndex = 238
        Me.LBL_239.Location = New System.Drawing.Point(6, 44)
        Me.LBL_239.Name = "LBL_239"
        Me.LBL_239.Size = New System.Drawing.Size(390, 20)
        Me.TXT_239.Location = New System.Drawing.Point(402, 41)
        Me.TXT_239.Name = "TXT_239"
        Me.TXT_239.Size = New System.Drawing.Size(80, 20)
        Me.TXT_239.TabIndex = 239
        Me.LBL_240.Location = New System.Drawing.Point(6, 75)
        Me.LBL_240.Name = "LBL_240"
        Me.LBL_240.Size = New System.Drawing.Size(390, 20)
        Me.TXT_240.Location = New System.Drawing.Point(402, 72)
        Me.TXT_240.Name = "TXT_240"
        Me.TXT_240.Size = New System.Drawing.Size(80, 20)
        Me.TXT_240.TabIndex = 240
        Me.LBL_241.Location = New System.Drawing.Point(6, 106)
        Me.LBL_241.Name = "LBL_241"
        Me.LBL_241.Size = New System.Drawing.Size(390, 20)
        Me.TXT_241.Location = New System.Drawing.Point(402, 103)
        Me.TXT_241.Name = "TXT_241"
        Me.TXT_241.Size = New System.Drawing.Size(80, 20)
        Me.TXT_241.TabIndex = 241
        Me.LBL_242.Location = New System.Drawing.Point(6, 137)
        Me.LBL_242.Name = "LBL_242"
        Me.LBL_242.Size = New System.Drawing.Size(390, 20)
        Me.TXT_242.Location = New System.Drawing.Point(402, 134)
        Me.TXT_242.Name = "TXT_242"
        Me.TXT_242.Size = New System.Drawing.Size(80, 20)
        Me.TXT_242.TabIndex = 242
        Me.LBL_243.Location = New System.Drawing.Point(6, 168)
        Me.LBL_243.Name = "LBL_243"
        Me.LBL_243.Size = New System.Drawing.Size(390, 20)
        Me.TXT_243.Location = New System.Drawing.Point(402, 165)
        Me.TXT_243.Name = "TXT_243"
        Me.TXT_243.Size = New System.Drawing.Size(80, 20)
        Me.TXT_243.TabIndex = 243
        Me.LBL_244.Location = New System.Drawing.Point(6, 199)
        Me.LBL_244.Name = "LBL_244"
        Me.LBL_244.Size = New System.Drawing.Size(390, 20)
        Me.TXT_244.Location = New System.Drawing.Point(402, 196)
        Me.TXT_244.Name = "TXT_244"
        Me.TXT_244.Size = New System.Drawing.Size(80, 20)
        Me.TXT_244.TabIndex = 244
        Me.LBL_245.Location = New System.Drawing.Point(6, 230)
        Me.LBL_245.Name = "LBL_245"
        Me.LBL_245.Size = New System.Drawing.Size(390, 20)
        Me.TXT_245.Location = New System.Drawing.Point(402, 227)
        Me.TXT_245.Name = "TXT_245"
        Me.TXT_245.Size = New System.Drawing.Size(80, 20)
        Me.TXT_245.TabIndex = 245
        Me.LBL_246.Location = New System.Drawing.Point(6, 261)
        Me.LBL_246.Name = "LBL_246"
        Me.LBL_246.Size = New System.Drawing.Size(390, 20)
        Me.TXT_246.Location = New System.Drawing.Point(402, 258)
        Me.TXT_246.Name = "TXT_246"
        Me.TXT_246.Size = New System.Drawing.Size(80, 20)
        Me.TXT_246.TabIndex = 246
        Me.LBL_247.Location = New System.Drawing.Point(6, 292)
        Me.LBL_247.Name = "LBL_247"
        Me.LBL_247.Size = New System.Drawing.Size(390, 20)
        Me.TXT_247.Location = New System.Drawing.Point(402, 289)
        Me.TXT_247.Name = "TXT_247"
        Me.TXT_247.Size = New System.Drawing.Size(80, 20)
        Me.TXT_247.TabIndex = 247
        Me.LBL_248.Location = New System.Drawing.Point(6, 323)
        Me.LBL_248.Name = "LBL_248"
        Me.LBL_248.Size = New System.Drawing.Size(390, 20)
        Me.TXT_248.Location = New System.Drawing.Point(402, 320)
        Me.TXT_248.Name = "TXT_248"
        Me.TXT_248.Size = New System.Drawing.Size(80, 20)
        Me.TXT_248.TabIndex = 248
        Me.LBL_249.Location = New System.Drawing.Point(6, 354)
        Me.LBL_249.Name = "LBL_249"
        Me.LBL_249.Size = New System.Drawing.Size(390, 20)
        Me.TXT_249.Location = New System.Drawing.Point(402, 351)
        Me.TXT_249.Name = "TXT_249"
        Me.TXT_249.Size = New System.Drawing.Size(80, 20)
        Me.TXT_249.TabIndex = 249
        Me.TAB_1.Controls.Add(Me.CHBOX_0)
        Me.TAB_1.Controls.Add(Me.CHBOX_1)
        Me.TAB_1.Controls.Add(Me.CHBOX_2)
        Me.TAB_1.Controls.Add(Me.CHBOX_3)
        Me.TAB_1.Controls.Add(Me.CHBOX_4)
        Me.TAB_1.Controls.Add(Me.CHBOX_5)
        Me.TAB_1.Controls.Add(Me.CHBOX_6)
        Me.TAB_1.Controls.Add(Me.CHBOX_7)
        Me.TAB_1.Controls.Add(Me.CHBOX_8)
        Me.TAB_1.Controls.Add(Me.CHBOX_9)
        Me.TAB_1.Controls.Add(Me.CHBOX_10)
        Me.TAB_1.Controls.Add(Me.CHBOX_11)
        Me.TAB_1.Controls.Add(Me.CHBOX_12)
        Me.TAB_1.Controls.Add(Me.CHBOX_13)
        Me.TAB_1.Controls.Add(Me.CHBOX_14)
        Me.TAB_1.Controls.Add(Me.CHBOX_15)
        Me.TAB_1.Controls.Add(Me.CHBOX_16)
        Me.TAB_1.Controls.Add(Me.CHBOX_17)
        Me.TAB_1.Controls.Add(Me.CHBOX_18)
        Me.TAB_1.Controls.Add(Me.CHBOX_19)
        Me.TAB_1.Controls.Add(Me.CHBOX_20)
        Me.TAB_1.Controls.Add(Me.CHBOX_21)
        Me.TAB_1.Controls.Add(Me.CHBOX_22)
        Me.TAB_1.Controls.Add(Me.CHBOX_23)
        Me.TAB_1.Controls.Add(Me.CHBOX_24)
        Me.TAB_1.Controls.Add(Me.CHBOX_25)
        Me.TAB_1.Controls.Add(Me.CHBOX_26)
        Me.TAB_1.Controls.Add(Me.CHBOX_27)
        Me.TAB_1.Controls.Add(Me.CHBOX_28)
        Me.TAB_1.Controls.Add(Me.CHBOX_29)
        Me.TAB_1.Controls.Add(Me.CHBOX_30)
        Me.TAB_1.Controls.Add(Me.CHBOX_31)
        Me.TAB_1.Controls.Add(Me.CHBOX_32)
        Me.TAB_1.Controls.Add(Me.CHBOX_33)
        Me.TAB_1.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_1.UseVisualStyleBackColor = True
        Me.TAB_1.Location = New System.Drawing.Point(4, 22)
        Me.TAB_1.Name = "TAB_1"
        Me.TAB_1.Size = New System.Drawing.Size(986, 567)
        Me.TAB_1.TabIndex = 0
        Me.TAB_1.Text = "Opções 0-33"
        Me.TAB_2.Controls.Add(Me.CHBOX_34)
        Me.TAB_2.Controls.Add(Me.CHBOX_35)
        Me.TAB_2.Controls.Add(Me.CHBOX_36)
        Me.TAB_2.Controls.Add(Me.CHBOX_37)
        Me.TAB_2.Controls.Add(Me.CHBOX_38)
        Me.TAB_2.Controls.Add(Me.CHBOX_39)
        Me.TAB_2.Controls.Add(Me.CHBOX_40)
        Me.TAB_2.Controls.Add(Me.CHBOX_41)
        Me.TAB_2.Controls.Add(Me.CHBOX_42)
        Me.TAB_2.Controls.Add(Me.CHBOX_43)
        Me.TAB_2.Controls.Add(Me.CHBOX_44)
        Me.TAB_2.Controls.Add(Me.CHBOX_45)
        Me.TAB_2.Controls.Add(Me.CHBOX_46)
        Me.TAB_2.Controls.Add(Me.CHBOX_47)
        Me.TAB_2.Controls.Add(Me.CHBOX_48)
        Me.TAB_2.Controls.Add(Me.CHBOX_49)
        Me.TAB_2.Controls.Add(Me.CHBOX_50)
        Me.TAB_2.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_2.UseVisualStyleBackColor = True
        Me.TAB_2.Location = New System.Drawing.Point(4, 22)
        Me.TAB_2.Name = "TAB_2"
        Me.TAB_2.Size = New System.Drawing.Size(986, 567)
        Me.TAB_2.TabIndex = 1
        Me.TAB_2.Text = "Opções 34-50"
        Me.TAB_3.Controls.Add(Me.LBL_V_0)
        Me.TAB_3.Controls.Add(Me.TXT_V_0)
        Me.TAB_3.Controls.Add(Me.CMBBOX_0)
        Me.TAB_3.Controls.Add(Me.LBL_V_1)
        Me.TAB_3.Controls.Add(Me.TXT_V_1)
        Me.TAB_3.Controls.Add(Me.CMBBOX_1)
        Me.TAB_3.Controls.Add(Me.LBL_V_2)
        Me.TAB_3.Controls.Add(Me.TXT_V_2)
        Me.TAB_3.Controls.Add(Me.CMBBOX_2)
        Me.TAB_3.Controls.Add(Me.LBL_V_3)
        Me.TAB_3.Controls.Add(Me.TXT_V_3)
        Me.TAB_3.Controls.Add(Me.CMBBOX_3)
        Me.TAB_3.Controls.Add(Me.LBL_V_4)
        Me.TAB_3.Controls.Add(Me.TXT_V_4)
        Me.TAB_3.Controls.Add(Me.CMBBOX_4)
        Me.TAB_3.Controls.Add(Me.LBL_V_5)
        Me.TAB_3.Controls.Add(Me.TXT_V_5)
        Me.TAB_3.Controls.Add(Me.CMBBOX_5)
        Me.TAB_3.Controls.Add(Me.LBL_V_6)
        Me.TAB_3.Controls.Add(Me.TXT_V_6)
        Me.TAB_3.Controls.Add(Me.CMBBOX_6)
        Me.TAB_3.Controls.Add(Me.LBL_V_7)
        Me.TAB_3.Controls.Add(Me.TXT_V_7)
        Me.TAB_3.Controls.Add(Me.CMBBOX_7)
        Me.TAB_3.Controls.Add(Me.LBL_V_8)
        Me.TAB_3.Controls.Add(Me.TXT_V_8)
        Me.TAB_3.Controls.Add(Me.CMBBOX_8)
        Me.TAB_3.Controls.Add(Me.LBL_V_9)
        Me.TAB_3.Controls.Add(Me.TXT_V_9)
        Me.TAB_3.Controls.Add(Me.CMBBOX_9)
        Me.TAB_3.Controls.Add(Me.LBL_V_10)
        Me.TAB_3.Controls.Add(Me.TXT_V_10)
        Me.TAB_3.Controls.Add(Me.CMBBOX_10)
        Me.TAB_3.Controls.Add(Me.LBL_V_11)
        Me.TAB_3.Controls.Add(Me.TXT_V_11)
        Me.TAB_3.Controls.Add(Me.CMBBOX_11)
        Me.TAB_3.Controls.Add(Me.LBL_V_12)
        Me.TAB_3.Controls.Add(Me.TXT_V_12)
        Me.TAB_3.Controls.Add(Me.CMBBOX_12)
        Me.TAB_3.Controls.Add(Me.LBL_V_13)
        Me.TAB_3.Controls.Add(Me.TXT_V_13)
        Me.TAB_3.Controls.Add(Me.CMBBOX_13)
        Me.TAB_3.Controls.Add(Me.LBL_V_14)
        Me.TAB_3.Controls.Add(Me.TXT_V_14)
        Me.TAB_3.Controls.Add(Me.CMBBOX_14)
        Me.TAB_3.Controls.Add(Me.LBL_V_15)
        Me.TAB_3.Controls.Add(Me.TXT_V_15)
        Me.TAB_3.Controls.Add(Me.CMBBOX_15)
        Me.TAB_3.Controls.Add(Me.LBL_V_16)
        Me.TAB_3.Controls.Add(Me.TXT_V_16)
        Me.TAB_3.Controls.Add(Me.CMBBOX_16)
        Me.TAB_3.Controls.Add(Me.LBL_V_17)
        Me.TAB_3.Controls.Add(Me.TXT_V_17)
        Me.TAB_3.Controls.Add(Me.CMBBOX_17)
        Me.TAB_3.Controls.Add(Me.LBL_V_18)
        Me.TAB_3.Controls.Add(Me.TXT_V_18)
        Me.TAB_3.Controls.Add(Me.CMBBOX_18)
        Me.TAB_3.Controls.Add(Me.LBL_V_19)
        Me.TAB_3.Controls.Add(Me.TXT_V_19)
        Me.TAB_3.Controls.Add(Me.CMBBOX_19)
        Me.TAB_3.Controls.Add(Me.LBL_V_20)
        Me.TAB_3.Controls.Add(Me.TXT_V_20)
        Me.TAB_3.Controls.Add(Me.CMBBOX_20)
        Me.TAB_3.Controls.Add(Me.LBL_V_21)
        Me.TAB_3.Controls.Add(Me.TXT_V_21)
        Me.TAB_3.Controls.Add(Me.CMBBOX_21)
        Me.TAB_3.Controls.Add(Me.LBL_V_22)
        Me.TAB_3.Controls.Add(Me.TXT_V_22)
        Me.TAB_3.Controls.Add(Me.CMBBOX_22)
        Me.TAB_3.Controls.Add(Me.LBL_V_23)
        Me.TAB_3.Controls.Add(Me.TXT_V_23)
        Me.TAB_3.Controls.Add(Me.CMBBOX_23)
        Me.TAB_3.Controls.Add(Me.LBL_V_24)
        Me.TAB_3.Controls.Add(Me.TXT_V_24)
        Me.TAB_3.Controls.Add(Me.CMBBOX_24)
        Me.TAB_3.Controls.Add(Me.LBL_V_25)
        Me.TAB_3.Controls.Add(Me.TXT_V_25)
        Me.TAB_3.Controls.Add(Me.CMBBOX_25)
        Me.TAB_3.Controls.Add(Me.LBL_V_26)
        Me.TAB_3.Controls.Add(Me.TXT_V_26)
        Me.TAB_3.Controls.Add(Me.CMBBOX_26)
        Me.TAB_3.Controls.Add(Me.LBL_V_27)
        Me.TAB_3.Controls.Add(Me.TXT_V_27)
        Me.TAB_3.Controls.Add(Me.CMBBOX_27)
        Me.TAB_3.Controls.Add(Me.LBL_V_28)
        Me.TAB_3.Controls.Add(Me.TXT_V_28)
        Me.TAB_3.Controls.Add(Me.CMBBOX_28)
        Me.TAB_3.Controls.Add(Me.LBL_V_29)
        Me.TAB_3.Controls.Add(Me.TXT_V_29)
        Me.TAB_3.Controls.Add(Me.CMBBOX_29)
        Me.TAB_3.Controls.Add(Me.LBL_V_30)
        Me.TAB_3.Controls.Add(Me.TXT_V_30)
        Me.TAB_3.Controls.Add(Me.CMBBOX_30)
        Me.TAB_3.Controls.Add(Me.LBL_V_31)
        Me.TAB_3.Controls.Add(Me.TXT_V_31)
        Me.TAB_3.Controls.Add(Me.CMBBOX_31)
        Me.TAB_3.Controls.Add(Me.LBL_V_32)
        Me.TAB_3.Controls.Add(Me.TXT_V_32)
        Me.TAB_3.Controls.Add(Me.CMBBOX_32)
        Me.TAB_3.Controls.Add(Me.LBL_V_33)
        Me.TAB_3.Controls.Add(Me.TXT_V_33)
        Me.TAB_3.Controls.Add(Me.CMBBOX_33)
        Me.TAB_3.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_3.UseVisualStyleBackColor = True
        Me.TAB_3.Location = New System.Drawing.Point(4, 22)
        Me.TAB_3.Name = "TAB_3"
        Me.TAB_3.Size = New System.Drawing.Size(986, 567)
        Me.TAB_3.TabIndex = 2
        Me.TAB_3.Text = "Textos 0-33"
        Me.TAB_4.Controls.Add(Me.LBL_V_34)
        Me.TAB_4.Controls.Add(Me.TXT_V_34)
        Me.TAB_4.Controls.Add(Me.CMBBOX_34)
        Me.TAB_4.Controls.Add(Me.LBL_V_35)
        Me.TAB_4.Controls.Add(Me.TXT_V_35)
        Me.TAB_4.Controls.Add(Me.CMBBOX_35)
        Me.TAB_4.Controls.Add(Me.LBL_V_36)
        Me.TAB_4.Controls.Add(Me.TXT_V_36)
        Me.TAB_4.Controls.Add(Me.CMBBOX_36)
        Me.TAB_4.Controls.Add(Me.LBL_V_37)
        Me.TAB_4.Controls.Add(Me.TXT_V_37)
        Me.TAB_4.Controls.Add(Me.CMBBOX_37)
        Me.TAB_4.Controls.Add(Me.LBL_V_38)
        Me.TAB_4.Controls.Add(Me.TXT_V_38)
        Me.TAB_4.Controls.Add(Me.CMBBOX_38)
        Me.TAB_4.Controls.Add(Me.LBL_V_39)
        Me.TAB_4.Controls.Add(Me.TXT_V_39)
        Me.TAB_4.Controls.Add(Me.CMBBOX_39)
        Me.TAB_4.Controls.Add(Me.LBL_V_40)
        Me.TAB_4.Controls.Add(Me.TXT_V_40)
        Me.TAB_4.Controls.Add(Me.CMBBOX_40)
        Me.TAB_4.Controls.Add(Me.LBL_V_41)
        Me.TAB_4.Controls.Add(Me.TXT_V_41)
        Me.TAB_4.Controls.Add(Me.CMBBOX_41)
        Me.TAB_4.Controls.Add(Me.LBL_V_42)
        Me.TAB_4.Controls.Add(Me.TXT_V_42)
        Me.TAB_4.Controls.Add(Me.CMBBOX_42)
        Me.TAB_4.Controls.Add(Me.LBL_V_43)
        Me.TAB_4.Controls.Add(Me.TXT_V_43)
        Me.TAB_4.Controls.Add(Me.CMBBOX_43)
        Me.TAB_4.Controls.Add(Me.LBL_V_44)
        Me.TAB_4.Controls.Add(Me.TXT_V_44)
        Me.TAB_4.Controls.Add(Me.CMBBOX_44)
        Me.TAB_4.Controls.Add(Me.LBL_V_45)
        Me.TAB_4.Controls.Add(Me.TXT_V_45)
        Me.TAB_4.Controls.Add(Me.CMBBOX_45)
        Me.TAB_4.Controls.Add(Me.LBL_V_46)
        Me.TAB_4.Controls.Add(Me.TXT_V_46)
        Me.TAB_4.Controls.Add(Me.CMBBOX_46)
        Me.TAB_4.Controls.Add(Me.LBL_V_47)
        Me.TAB_4.Controls.Add(Me.TXT_V_47)
        Me.TAB_4.Controls.Add(Me.CMBBOX_47)
        Me.TAB_4.Controls.Add(Me.LBL_V_48)
        Me.TAB_4.Controls.Add(Me.TXT_V_48)
        Me.TAB_4.Controls.Add(Me.CMBBOX_48)
        Me.TAB_4.Controls.Add(Me.LBL_V_49)
        Me.TAB_4.Controls.Add(Me.TXT_V_49)
        Me.TAB_4.Controls.Add(Me.CMBBOX_49)
        Me.TAB_4.Controls.Add(Me.LBL_V_50)
        Me.TAB_4.Controls.Add(Me.TXT_V_50)
        Me.TAB_4.Controls.Add(Me.CMBBOX_50)
        Me.TAB_4.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_4.UseVisualStyleBackColor = True
        Me.TAB_4.Location = New System.Drawing.Point(4, 22)
        Me.TAB_4.Name = "TAB_4"
        Me.TAB_4.Size = New System.Drawing.Size(986, 567)
        Me.TAB_4.TabIndex = 3
        Me.TAB_4.Text = "Textos 34-50"
        Me.TAB_5.Controls.Add(Me.LBL_250)
        Me.TAB_5.Controls.Add(Me.TXT_250)
        Me.TAB_5.Controls.Add(Me.LBL_251)
        Me.TAB_5.Controls.Add(Me.TXT_251)
        Me.TAB_5.Controls.Add(Me.LBL_252)
        Me.TAB_5.Controls.Add(Me.TXT_252)
        Me.TAB_5.Controls.Add(Me.LBL_253)
        Me.TAB_5.Controls.Add(Me.TXT_253)
        Me.TAB_5.Controls.Add(Me.LBL_254)
        Me.TAB_5.Controls.Add(Me.TXT_254)
        Me.TAB_5.Controls.Add(Me.LBL_255)
        Me.TAB_5.Controls.Add(Me.TXT_255)
        Me.TAB_5.Controls.Add(Me.LBL_256)
        Me.TAB_5.Controls.Add(Me.TXT_256)
        Me.TAB_5.Controls.Add(Me.LBL_257)
        Me.TAB_5.Controls.Add(Me.TXT_257)
        Me.TAB_5.Controls.Add(Me.LBL_258)
        Me.TAB_5.Controls.Add(Me.TXT_258)
        Me.TAB_5.Controls.Add(Me.LBL_259)
        Me.TAB_5.Controls.Add(Me.TXT_259)
        Me.TAB_5.Controls.Add(Me.LBL_260)
        Me.TAB_5.Controls.Add(Me.TXT_260)
        Me.TAB_5.Controls.Add(Me.LBL_261)
        Me.TAB_5.Controls.Add(Me.TXT_261)
        Me.TAB_5.Controls.Add(Me.LBL_262)
        Me.TAB_5.Controls.Add(Me.TXT_262)
        Me.TAB_5.Controls.Add(Me.LBL_263)
        Me.TAB_5.Controls.Add(Me.TXT_263)
        Me.TAB_5.Controls.Add(Me.LBL_264)
        Me.TAB_5.Controls.Add(Me.TXT_264)
        Me.TAB_5.Controls.Add(Me.LBL_265)
        Me.TAB_5.Controls.Add(Me.TXT_265)
        Me.TAB_5.Controls.Add(Me.LBL_266)
        Me.TAB_5.Controls.Add(Me.TXT_266)
        Me.TAB_5.Controls.Add(Me.LBL_267)
        Me.TAB_5.Controls.Add(Me.TXT_267)
        Me.TAB_5.Controls.Add(Me.LBL_268)
        Me.TAB_5.Controls.Add(Me.TXT_268)
        Me.TAB_5.Controls.Add(Me.LBL_269)
        Me.TAB_5.Controls.Add(Me.TXT_269)
        Me.TAB_5.Controls.Add(Me.LBL_270)
        Me.TAB_5.Controls.Add(Me.TXT_270)
        Me.TAB_5.Controls.Add(Me.LBL_271)
        Me.TAB_5.Controls.Add(Me.TXT_271)
        Me.TAB_5.Controls.Add(Me.LBL_272)
        Me.TAB_5.Controls.Add(Me.TXT_272)
        Me.TAB_5.Controls.Add(Me.LBL_273)
        Me.TAB_5.Controls.Add(Me.TXT_273)
        Me.TAB_5.Controls.Add(Me.LBL_274)
        Me.TAB_5.Controls.Add(Me.TXT_274)
        Me.TAB_5.Controls.Add(Me.LBL_275)
        Me.TAB_5.Controls.Add(Me.TXT_275)
        Me.TAB_5.Controls.Add(Me.LBL_276)
        Me.TAB_5.Controls.Add(Me.TXT_276)
        Me.TAB_5.Controls.Add(Me.LBL_277)
        Me.TAB_5.Controls.Add(Me.TXT_277)
        Me.TAB_5.Controls.Add(Me.LBL_278)
        Me.TAB_5.Controls.Add(Me.TXT_278)
        Me.TAB_5.Controls.Add(Me.LBL_279)
        Me.TAB_5.Controls.Add(Me.TXT_279)
        Me.TAB_5.Controls.Add(Me.LBL_280)
        Me.TAB_5.Controls.Add(Me.TXT_280)
        Me.TAB_5.Controls.Add(Me.LBL_281)
        Me.TAB_5.Controls.Add(Me.TXT_281)
        Me.TAB_5.Controls.Add(Me.LBL_282)
        Me.TAB_5.Controls.Add(Me.TXT_282)
        Me.TAB_5.Controls.Add(Me.LBL_283)
        Me.TAB_5.Controls.Add(Me.TXT_283)
        Me.TAB_5.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_5.UseVisualStyleBackColor = True
        Me.TAB_5.Location = New System.Drawing.Point(4, 22)
        Me.TAB_5.Name = "TAB_5"
        Me.TAB_5.Size = New System.Drawing.Size(986, 567)
        Me.TAB_5.TabIndex = 4
        Me.TAB_5.Text = "Decimais 250-283"
        Me.TAB_6.Controls.Add(Me.LBL_284)
        Me.TAB_6.Controls.Add(Me.TXT_284)
        Me.TAB_6.Controls.Add(Me.LBL_285)
        Me.TAB_6.Controls.Add(Me.TXT_285)
        Me.TAB_6.Controls.Add(Me.LBL_286)
        Me.TAB_6.Controls.Add(Me.TXT_286)
        Me.TAB_6.Controls.Add(Me.LBL_287)
        Me.TAB_6.Controls.Add(Me.TXT_287)
        Me.TAB_6.Controls.Add(Me.LBL_288)
        Me.TAB_6.Controls.Add(Me.TXT_288)
        Me.TAB_6.Controls.Add(Me.LBL_289)
        Me.TAB_6.Controls.Add(Me.TXT_289)
        Me.TAB_6.Controls.Add(Me.LBL_290)
        Me.TAB_6.Controls.Add(Me.TXT_290)
        Me.TAB_6.Controls.Add(Me.LBL_291)
        Me.TAB_6.Controls.Add(Me.TXT_291)
        Me.TAB_6.Controls.Add(Me.LBL_292)
        Me.TAB_6.Controls.Add(Me.TXT_292)
        Me.TAB_6.Controls.Add(Me.LBL_293)
        Me.TAB_6.Controls.Add(Me.TXT_293)
        Me.TAB_6.Controls.Add(Me.LBL_294)
        Me.TAB_6.Controls.Add(Me.TXT_294)
        Me.TAB_6.Controls.Add(Me.LBL_295)
        Me.TAB_6.Controls.Add(Me.TXT_295)
        Me.TAB_6.Controls.Add(Me.LBL_296)
        Me.TAB_6.Controls.Add(Me.TXT_296)
        Me.TAB_6.Controls.Add(Me.LBL_297)
        Me.TAB_6.Controls.Add(Me.TXT_297)
        Me.TAB_6.Controls.Add(Me.LBL_298)
        Me.TAB_6.Controls.Add(Me.TXT_298)
        Me.TAB_6.Controls.Add(Me.LBL_299)
        Me.TAB_6.Controls.Add(Me.TXT_299)
        Me.TAB_6.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_6.UseVisualStyleBackColor = True
        Me.TAB_6.Location = New System.Drawing.Point(4, 22)
        Me.TAB_6.Name = "TAB_6"
        Me.TAB_6.Size = New System.Drawing.Size(986, 567)
        Me.TAB_6.TabIndex = 5
        Me.TAB_6.Text = "Decimais 284-299"
        Me.TAB_7.Controls.Add(Me.LBL_0)
        Me.TAB_7.Controls.Add(Me.TXT_0)
        Me.TAB_7.Controls.Add(Me.LBL_1)
        Me.TAB_7.Controls.Add(Me.TXT_1)
        Me.TAB_7.Controls.Add(Me.LBL_2)
        Me.TAB_7.Controls.Add(Me.TXT_2)
        Me.TAB_7.Controls.Add(Me.LBL_3)
        Me.TAB_7.Controls.Add(Me.TXT_3)
        Me.TAB_7.Controls.Add(Me.LBL_4)
        Me.TAB_7.Controls.Add(Me.TXT_4)
        Me.TAB_7.Controls.Add(Me.LBL_5)
        Me.TAB_7.Controls.Add(Me.TXT_5)
        Me.TAB_7.Controls.Add(Me.LBL_6)
        Me.TAB_7.Controls.Add(Me.TXT_6)
        Me.TAB_7.Controls.Add(Me.LBL_7)
        Me.TAB_7.Controls.Add(Me.TXT_7)
        Me.TAB_7.Controls.Add(Me.LBL_8)
        Me.TAB_7.Controls.Add(Me.TXT_8)
        Me.TAB_7.Controls.Add(Me.LBL_9)
        Me.TAB_7.Controls.Add(Me.TXT_9)
        Me.TAB_7.Controls.Add(Me.LBL_10)
        Me.TAB_7.Controls.Add(Me.TXT_10)
        Me.TAB_7.Controls.Add(Me.LBL_11)
        Me.TAB_7.Controls.Add(Me.TXT_11)
        Me.TAB_7.Controls.Add(Me.LBL_12)
        Me.TAB_7.Controls.Add(Me.TXT_12)
        Me.TAB_7.Controls.Add(Me.LBL_13)
        Me.TAB_7.Controls.Add(Me.TXT_13)
        Me.TAB_7.Controls.Add(Me.LBL_14)
        Me.TAB_7.Controls.Add(Me.TXT_14)
        Me.TAB_7.Controls.Add(Me.LBL_15)
        Me.TAB_7.Controls.Add(Me.TXT_15)
        Me.TAB_7.Controls.Add(Me.LBL_16)
        Me.TAB_7.Controls.Add(Me.TXT_16)
        Me.TAB_7.Controls.Add(Me.LBL_17)
        Me.TAB_7.Controls.Add(Me.TXT_17)
        Me.TAB_7.Controls.Add(Me.LBL_18)
        Me.TAB_7.Controls.Add(Me.TXT_18)
        Me.TAB_7.Controls.Add(Me.LBL_19)
        Me.TAB_7.Controls.Add(Me.TXT_19)
        Me.TAB_7.Controls.Add(Me.LBL_20)
        Me.TAB_7.Controls.Add(Me.TXT_20)
        Me.TAB_7.Controls.Add(Me.LBL_21)
        Me.TAB_7.Controls.Add(Me.TXT_21)
        Me.TAB_7.Controls.Add(Me.LBL_22)
        Me.TAB_7.Controls.Add(Me.TXT_22)
        Me.TAB_7.Controls.Add(Me.LBL_23)
        Me.TAB_7.Controls.Add(Me.TXT_23)
        Me.TAB_7.Controls.Add(Me.LBL_24)
        Me.TAB_7.Controls.Add(Me.TXT_24)
        Me.TAB_7.Controls.Add(Me.LBL_25)
        Me.TAB_7.Controls.Add(Me.TXT_25)
        Me.TAB_7.Controls.Add(Me.LBL_26)
        Me.TAB_7.Controls.Add(Me.TXT_26)
        Me.TAB_7.Controls.Add(Me.LBL_27)
        Me.TAB_7.Controls.Add(Me.TXT_27)
        Me.TAB_7.Controls.Add(Me.LBL_28)
        Me.TAB_7.Controls.Add(Me.TXT_28)
        Me.TAB_7.Controls.Add(Me.LBL_29)
        Me.TAB_7.Controls.Add(Me.TXT_29)
        Me.TAB_7.Controls.Add(Me.LBL_30)
        Me.TAB_7.Controls.Add(Me.TXT_30)
        Me.TAB_7.Controls.Add(Me.LBL_31)
        Me.TAB_7.Controls.Add(Me.TXT_31)
        Me.TAB_7.Controls.Add(Me.LBL_32)
        Me.TAB_7.Controls.Add(Me.TXT_32)
        Me.TAB_7.Controls.Add(Me.LBL_33)
        Me.TAB_7.Controls.Add(Me.TXT_33)
        Me.TAB_7.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_7.UseVisualStyleBackColor = True
        Me.TAB_7.Location = New System.Drawing.Point(4, 22)
        Me.TAB_7.Name = "TAB_7"
        Me.TAB_7.Size = New System.Drawing.Size(986, 567)
        Me.TAB_7.TabIndex = 6
        Me.TAB_7.Text = "Valores 0-33"
        Me.TAB_8.Controls.Add(Me.LBL_34)
        Me.TAB_8.Controls.Add(Me.TXT_34)
        Me.TAB_8.Controls.Add(Me.LBL_35)
        Me.TAB_8.Controls.Add(Me.TXT_35)
        Me.TAB_8.Controls.Add(Me.LBL_36)
        Me.TAB_8.Controls.Add(Me.TXT_36)
        Me.TAB_8.Controls.Add(Me.LBL_37)
        Me.TAB_8.Controls.Add(Me.TXT_37)
        Me.TAB_8.Controls.Add(Me.LBL_38)
        Me.TAB_8.Controls.Add(Me.TXT_38)
        Me.TAB_8.Controls.Add(Me.LBL_39)
        Me.TAB_8.Controls.Add(Me.TXT_39)
        Me.TAB_8.Controls.Add(Me.LBL_40)
        Me.TAB_8.Controls.Add(Me.TXT_40)
        Me.TAB_8.Controls.Add(Me.LBL_41)
        Me.TAB_8.Controls.Add(Me.TXT_41)
        Me.TAB_8.Controls.Add(Me.LBL_42)
        Me.TAB_8.Controls.Add(Me.TXT_42)
        Me.TAB_8.Controls.Add(Me.LBL_43)
        Me.TAB_8.Controls.Add(Me.TXT_43)
        Me.TAB_8.Controls.Add(Me.LBL_44)
        Me.TAB_8.Controls.Add(Me.TXT_44)
        Me.TAB_8.Controls.Add(Me.LBL_45)
        Me.TAB_8.Controls.Add(Me.TXT_45)
        Me.TAB_8.Controls.Add(Me.LBL_46)
        Me.TAB_8.Controls.Add(Me.TXT_46)
        Me.TAB_8.Controls.Add(Me.LBL_47)
        Me.TAB_8.Controls.Add(Me.TXT_47)
        Me.TAB_8.Controls.Add(Me.LBL_48)
        Me.TAB_8.Controls.Add(Me.TXT_48)
        Me.TAB_8.Controls.Add(Me.LBL_49)
        Me.TAB_8.Controls.Add(Me.TXT_49)
        Me.TAB_8.Controls.Add(Me.LBL_50)
        Me.TAB_8.Controls.Add(Me.TXT_50)
        Me.TAB_8.Controls.Add(Me.LBL_51)
        Me.TAB_8.Controls.Add(Me.TXT_51)
        Me.TAB_8.Controls.Add(Me.LBL_52)
        Me.TAB_8.Controls.Add(Me.TXT_52)
        Me.TAB_8.Controls.Add(Me.LBL_53)
        Me.TAB_8.Controls.Add(Me.TXT_53)
        Me.TAB_8.Controls.Add(Me.LBL_54)
        Me.TAB_8.Controls.Add(Me.TXT_54)
        Me.TAB_8.Controls.Add(Me.LBL_55)
        Me.TAB_8.Controls.Add(Me.TXT_55)
        Me.TAB_8.Controls.Add(Me.LBL_56)
        Me.TAB_8.Controls.Add(Me.TXT_56)
        Me.TAB_8.Controls.Add(Me.LBL_57)
        Me.TAB_8.Controls.Add(Me.TXT_57)
        Me.TAB_8.Controls.Add(Me.LBL_58)
        Me.TAB_8.Controls.Add(Me.TXT_58)
        Me.TAB_8.Controls.Add(Me.LBL_59)
        Me.TAB_8.Controls.Add(Me.TXT_59)
        Me.TAB_8.Controls.Add(Me.LBL_60)
        Me.TAB_8.Controls.Add(Me.TXT_60)
        Me.TAB_8.Controls.Add(Me.LBL_61)
        Me.TAB_8.Controls.Add(Me.TXT_61)
        Me.TAB_8.Controls.Add(Me.LBL_62)
        Me.TAB_8.Controls.Add(Me.TXT_62)
        Me.TAB_8.Controls.Add(Me.LBL_63)
        Me.TAB_8.Controls.Add(Me.TXT_63)
        Me.TAB_8.Controls.Add(Me.LBL_64)
        Me.TAB_8.Controls.Add(Me.TXT_64)
        Me.TAB_8.Controls.Add(Me.LBL_65)
        Me.TAB_8.Controls.Add(Me.TXT_65)
        Me.TAB_8.Controls.Add(Me.LBL_66)
        Me.TAB_8.Controls.Add(Me.TXT_66)
        Me.TAB_8.Controls.Add(Me.LBL_67)
        Me.TAB_8.Controls.Add(Me.TXT_67)
        Me.TAB_8.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_8.UseVisualStyleBackColor = True
        Me.TAB_8.Location = New System.Drawing.Point(4, 22)
        Me.TAB_8.Name = "TAB_8"
        Me.TAB_8.Size = New System.Drawing.Size(986, 567)
        Me.TAB_8.TabIndex = 7
        Me.TAB_8.Text = "Valores 34-67"
        Me.TAB_9.Controls.Add(Me.LBL_68)
        Me.TAB_9.Controls.Add(Me.TXT_68)
        Me.TAB_9.Controls.Add(Me.LBL_69)
        Me.TAB_9.Controls.Add(Me.TXT_69)
        Me.TAB_9.Controls.Add(Me.LBL_70)
        Me.TAB_9.Controls.Add(Me.TXT_70)
        Me.TAB_9.Controls.Add(Me.LBL_71)
        Me.TAB_9.Controls.Add(Me.TXT_71)
        Me.TAB_9.Controls.Add(Me.LBL_72)
        Me.TAB_9.Controls.Add(Me.TXT_72)
        Me.TAB_9.Controls.Add(Me.LBL_73)
        Me.TAB_9.Controls.Add(Me.TXT_73)
        Me.TAB_9.Controls.Add(Me.LBL_74)
        Me.TAB_9.Controls.Add(Me.TXT_74)
        Me.TAB_9.Controls.Add(Me.LBL_75)
        Me.TAB_9.Controls.Add(Me.TXT_75)
        Me.TAB_9.Controls.Add(Me.LBL_76)
        Me.TAB_9.Controls.Add(Me.TXT_76)
        Me.TAB_9.Controls.Add(Me.LBL_77)
        Me.TAB_9.Controls.Add(Me.TXT_77)
        Me.TAB_9.Controls.Add(Me.LBL_78)
        Me.TAB_9.Controls.Add(Me.TXT_78)
        Me.TAB_9.Controls.Add(Me.LBL_79)
        Me.TAB_9.Controls.Add(Me.TXT_79)
        Me.TAB_9.Controls.Add(Me.LBL_80)
        Me.TAB_9.Controls.Add(Me.TXT_80)
        Me.TAB_9.Controls.Add(Me.LBL_81)
        Me.TAB_9.Controls.Add(Me.TXT_81)
        Me.TAB_9.Controls.Add(Me.LBL_82)
        Me.TAB_9.Controls.Add(Me.TXT_82)
        Me.TAB_9.Controls.Add(Me.LBL_83)
        Me.TAB_9.Controls.Add(Me.TXT_83)
        Me.TAB_9.Controls.Add(Me.LBL_84)
        Me.TAB_9.Controls.Add(Me.TXT_84)
        Me.TAB_9.Controls.Add(Me.LBL_85)
        Me.TAB_9.Controls.Add(Me.TXT_85)
        Me.TAB_9.Controls.Add(Me.LBL_86)
        Me.TAB_9.Controls.Add(Me.TXT_86)
        Me.TAB_9.Controls.Add(Me.LBL_87)
        Me.TAB_9.Controls.Add(Me.TXT_87)
        Me.TAB_9.Controls.Add(Me.LBL_88)
        Me.TAB_9.Controls.Add(Me.TXT_88)
        Me.TAB_9.Controls.Add(Me.LBL_89)
        Me.TAB_9.Controls.Add(Me.TXT_89)
        Me.TAB_9.Controls.Add(Me.LBL_90)
        Me.TAB_9.Controls.Add(Me.TXT_90)
        Me.TAB_9.Controls.Add(Me.LBL_91)
        Me.TAB_9.Controls.Add(Me.TXT_91)
        Me.TAB_9.Controls.Add(Me.LBL_92)
        Me.TAB_9.Controls.Add(Me.TXT_92)
        Me.TAB_9.Controls.Add(Me.LBL_93)
        Me.TAB_9.Controls.Add(Me.TXT_93)
        Me.TAB_9.Controls.Add(Me.LBL_94)
        Me.TAB_9.Controls.Add(Me.TXT_94)
        Me.TAB_9.Controls.Add(Me.LBL_95)
        Me.TAB_9.Controls.Add(Me.TXT_95)
        Me.TAB_9.Controls.Add(Me.LBL_96)
        Me.TAB_9.Controls.Add(Me.TXT_96)
        Me.TAB_9.Controls.Add(Me.LBL_97)
        Me.TAB_9.Controls.Add(Me.TXT_97)
        Me.TAB_9.Controls.Add(Me.LBL_98)
        Me.TAB_9.Controls.Add(Me.TXT_98)
        Me.TAB_9.Controls.Add(Me.LBL_99)
        Me.TAB_9.Controls.Add(Me.TXT_99)
        Me.TAB_9.Controls.Add(Me.LBL_100)
        Me.TAB_9.Controls.Add(Me.TXT_100)
        Me.TAB_9.Controls.Add(Me.LBL_101)
        Me.TAB_9.Controls.Add(Me.TXT_101)
        Me.TAB_9.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_9.UseVisualStyleBackColor = True
        Me.TAB_9.Location = New System.Drawing.Point(4, 22)
        Me.TAB_9.Name = "TAB_9"
        Me.TAB_9.Size = New System.Drawing.Size(986, 567)
        Me.TAB_9.TabIndex = 8
        Me.TAB_9.Text = "Valores 68-101"
        Me.TAB_10.Controls.Add(Me.LBL_102)
        Me.TAB_10.Controls.Add(Me.TXT_102)
        Me.TAB_10.Controls.Add(Me.LBL_103)
        Me.TAB_10.Controls.Add(Me.TXT_103)
        Me.TAB_10.Controls.Add(Me.LBL_104)
        Me.TAB_10.Controls.Add(Me.TXT_104)
        Me.TAB_10.Controls.Add(Me.LBL_105)
        Me.TAB_10.Controls.Add(Me.TXT_105)
        Me.TAB_10.Controls.Add(Me.LBL_106)
        Me.TAB_10.Controls.Add(Me.TXT_106)
        Me.TAB_10.Controls.Add(Me.LBL_107)
        Me.TAB_10.Controls.Add(Me.TXT_107)
        Me.TAB_10.Controls.Add(Me.LBL_108)
        Me.TAB_10.Controls.Add(Me.TXT_108)
        Me.TAB_10.Controls.Add(Me.LBL_109)
        Me.TAB_10.Controls.Add(Me.TXT_109)
        Me.TAB_10.Controls.Add(Me.LBL_110)
        Me.TAB_10.Controls.Add(Me.TXT_110)
        Me.TAB_10.Controls.Add(Me.LBL_111)
        Me.TAB_10.Controls.Add(Me.TXT_111)
        Me.TAB_10.Controls.Add(Me.LBL_112)
        Me.TAB_10.Controls.Add(Me.TXT_112)
        Me.TAB_10.Controls.Add(Me.LBL_113)
        Me.TAB_10.Controls.Add(Me.TXT_113)
        Me.TAB_10.Controls.Add(Me.LBL_114)
        Me.TAB_10.Controls.Add(Me.TXT_114)
        Me.TAB_10.Controls.Add(Me.LBL_115)
        Me.TAB_10.Controls.Add(Me.TXT_115)
        Me.TAB_10.Controls.Add(Me.LBL_116)
        Me.TAB_10.Controls.Add(Me.TXT_116)
        Me.TAB_10.Controls.Add(Me.LBL_117)
        Me.TAB_10.Controls.Add(Me.TXT_117)
        Me.TAB_10.Controls.Add(Me.LBL_118)
        Me.TAB_10.Controls.Add(Me.TXT_118)
        Me.TAB_10.Controls.Add(Me.LBL_119)
        Me.TAB_10.Controls.Add(Me.TXT_119)
        Me.TAB_10.Controls.Add(Me.LBL_120)
        Me.TAB_10.Controls.Add(Me.TXT_120)
        Me.TAB_10.Controls.Add(Me.LBL_121)
        Me.TAB_10.Controls.Add(Me.TXT_121)
        Me.TAB_10.Controls.Add(Me.LBL_122)
        Me.TAB_10.Controls.Add(Me.TXT_122)
        Me.TAB_10.Controls.Add(Me.LBL_123)
        Me.TAB_10.Controls.Add(Me.TXT_123)
        Me.TAB_10.Controls.Add(Me.LBL_124)
        Me.TAB_10.Controls.Add(Me.TXT_124)
        Me.TAB_10.Controls.Add(Me.LBL_125)
        Me.TAB_10.Controls.Add(Me.TXT_125)
        Me.TAB_10.Controls.Add(Me.LBL_126)
        Me.TAB_10.Controls.Add(Me.TXT_126)
        Me.TAB_10.Controls.Add(Me.LBL_127)
        Me.TAB_10.Controls.Add(Me.TXT_127)
        Me.TAB_10.Controls.Add(Me.LBL_128)
        Me.TAB_10.Controls.Add(Me.TXT_128)
        Me.TAB_10.Controls.Add(Me.LBL_129)
        Me.TAB_10.Controls.Add(Me.TXT_129)
        Me.TAB_10.Controls.Add(Me.LBL_130)
        Me.TAB_10.Controls.Add(Me.TXT_130)
        Me.TAB_10.Controls.Add(Me.LBL_131)
        Me.TAB_10.Controls.Add(Me.TXT_131)
        Me.TAB_10.Controls.Add(Me.LBL_132)
        Me.TAB_10.Controls.Add(Me.TXT_132)
        Me.TAB_10.Controls.Add(Me.LBL_133)
        Me.TAB_10.Controls.Add(Me.TXT_133)
        Me.TAB_10.Controls.Add(Me.LBL_134)
        Me.TAB_10.Controls.Add(Me.TXT_134)
        Me.TAB_10.Controls.Add(Me.LBL_135)
        Me.TAB_10.Controls.Add(Me.TXT_135)
        Me.TAB_10.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_10.UseVisualStyleBackColor = True
        Me.TAB_10.Location = New System.Drawing.Point(4, 22)
        Me.TAB_10.Name = "TAB_10"
        Me.TAB_10.Size = New System.Drawing.Size(986, 567)
        Me.TAB_10.TabIndex = 9
        Me.TAB_10.Text = "Valores 102-135"
        Me.TAB_11.Controls.Add(Me.LBL_136)
        Me.TAB_11.Controls.Add(Me.TXT_136)
        Me.TAB_11.Controls.Add(Me.LBL_137)
        Me.TAB_11.Controls.Add(Me.TXT_137)
        Me.TAB_11.Controls.Add(Me.LBL_138)
        Me.TAB_11.Controls.Add(Me.TXT_138)
        Me.TAB_11.Controls.Add(Me.LBL_139)
        Me.TAB_11.Controls.Add(Me.TXT_139)
        Me.TAB_11.Controls.Add(Me.LBL_140)
        Me.TAB_11.Controls.Add(Me.TXT_140)
        Me.TAB_11.Controls.Add(Me.LBL_141)
        Me.TAB_11.Controls.Add(Me.TXT_141)
        Me.TAB_11.Controls.Add(Me.LBL_142)
        Me.TAB_11.Controls.Add(Me.TXT_142)
        Me.TAB_11.Controls.Add(Me.LBL_143)
        Me.TAB_11.Controls.Add(Me.TXT_143)
        Me.TAB_11.Controls.Add(Me.LBL_144)
        Me.TAB_11.Controls.Add(Me.TXT_144)
        Me.TAB_11.Controls.Add(Me.LBL_145)
        Me.TAB_11.Controls.Add(Me.TXT_145)
        Me.TAB_11.Controls.Add(Me.LBL_146)
        Me.TAB_11.Controls.Add(Me.TXT_146)
        Me.TAB_11.Controls.Add(Me.LBL_147)
        Me.TAB_11.Controls.Add(Me.TXT_147)
        Me.TAB_11.Controls.Add(Me.LBL_148)
        Me.TAB_11.Controls.Add(Me.TXT_148)
        Me.TAB_11.Controls.Add(Me.LBL_149)
        Me.TAB_11.Controls.Add(Me.TXT_149)
        Me.TAB_11.Controls.Add(Me.LBL_150)
        Me.TAB_11.Controls.Add(Me.TXT_150)
        Me.TAB_11.Controls.Add(Me.LBL_151)
        Me.TAB_11.Controls.Add(Me.TXT_151)
        Me.TAB_11.Controls.Add(Me.LBL_152)
        Me.TAB_11.Controls.Add(Me.TXT_152)
        Me.TAB_11.Controls.Add(Me.LBL_153)
        Me.TAB_11.Controls.Add(Me.TXT_153)
        Me.TAB_11.Controls.Add(Me.LBL_154)
        Me.TAB_11.Controls.Add(Me.TXT_154)
        Me.TAB_11.Controls.Add(Me.LBL_155)
        Me.TAB_11.Controls.Add(Me.TXT_155)
        Me.TAB_11.Controls.Add(Me.LBL_156)
        Me.TAB_11.Controls.Add(Me.TXT_156)
        Me.TAB_11.Controls.Add(Me.LBL_157)
        Me.TAB_11.Controls.Add(Me.TXT_157)
        Me.TAB_11.Controls.Add(Me.LBL_158)
        Me.TAB_11.Controls.Add(Me.TXT_158)
        Me.TAB_11.Controls.Add(Me.LBL_159)
        Me.TAB_11.Controls.Add(Me.TXT_159)
        Me.TAB_11.Controls.Add(Me.LBL_160)
        Me.TAB_11.Controls.Add(Me.TXT_160)
        Me.TAB_11.Controls.Add(Me.LBL_161)
        Me.TAB_11.Controls.Add(Me.TXT_161)
        Me.TAB_11.Controls.Add(Me.LBL_162)
        Me.TAB_11.Controls.Add(Me.TXT_162)
        Me.TAB_11.Controls.Add(Me.LBL_163)
        Me.TAB_11.Controls.Add(Me.TXT_163)
        Me.TAB_11.Controls.Add(Me.LBL_164)
        Me.TAB_11.Controls.Add(Me.TXT_164)
        Me.TAB_11.Controls.Add(Me.LBL_165)
        Me.TAB_11.Controls.Add(Me.TXT_165)
        Me.TAB_11.Controls.Add(Me.LBL_166)
        Me.TAB_11.Controls.Add(Me.TXT_166)
        Me.TAB_11.Controls.Add(Me.LBL_167)
        Me.TAB_11.Controls.Add(Me.TXT_167)
        Me.TAB_11.Controls.Add(Me.LBL_168)
        Me.TAB_11.Controls.Add(Me.TXT_168)
        Me.TAB_11.Controls.Add(Me.LBL_169)
        Me.TAB_11.Controls.Add(Me.TXT_169)
        Me.TAB_11.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_11.UseVisualStyleBackColor = True
        Me.TAB_11.Location = New System.Drawing.Point(4, 22)
        Me.TAB_11.Name = "TAB_11"
        Me.TAB_11.Size = New System.Drawing.Size(986, 567)
        Me.TAB_11.TabIndex = 10
        Me.TAB_11.Text = "Valores 136-169"
        Me.TAB_12.Controls.Add(Me.LBL_170)
        Me.TAB_12.Controls.Add(Me.TXT_170)
        Me.TAB_12.Controls.Add(Me.LBL_171)
        Me.TAB_12.Controls.Add(Me.TXT_171)
        Me.TAB_12.Controls.Add(Me.LBL_172)
        Me.TAB_12.Controls.Add(Me.TXT_172)
        Me.TAB_12.Controls.Add(Me.LBL_173)
        Me.TAB_12.Controls.Add(Me.TXT_173)
        Me.TAB_12.Controls.Add(Me.LBL_174)
        Me.TAB_12.Controls.Add(Me.TXT_174)
        Me.TAB_12.Controls.Add(Me.LBL_175)
        Me.TAB_12.Controls.Add(Me.TXT_175)
        Me.TAB_12.Controls.Add(Me.LBL_176)
        Me.TAB_12.Controls.Add(Me.TXT_176)
        Me.TAB_12.Controls.Add(Me.LBL_177)
        Me.TAB_12.Controls.Add(Me.TXT_177)
        Me.TAB_12.Controls.Add(Me.LBL_178)
        Me.TAB_12.Controls.Add(Me.TXT_178)
        Me.TAB_12.Controls.Add(Me.LBL_179)
        Me.TAB_12.Controls.Add(Me.TXT_179)
        Me.TAB_12.Controls.Add(Me.LBL_180)
        Me.TAB_12.Controls.Add(Me.TXT_180)
        Me.TAB_12.Controls.Add(Me.LBL_181)
        Me.TAB_12.Controls.Add(Me.TXT_181)
        Me.TAB_12.Controls.Add(Me.LBL_182)
        Me.TAB_12.Controls.Add(Me.TXT_182)
        Me.TAB_12.Controls.Add(Me.LBL_183)
        Me.TAB_12.Controls.Add(Me.TXT_183)
        Me.TAB_12.Controls.Add(Me.LBL_184)
        Me.TAB_12.Controls.Add(Me.TXT_184)
        Me.TAB_12.Controls.Add(Me.LBL_185)
        Me.TAB_12.Controls.Add(Me.TXT_185)
        Me.TAB_12.Controls.Add(Me.LBL_186)
        Me.TAB_12.Controls.Add(Me.TXT_186)
        Me.TAB_12.Controls.Add(Me.LBL_187)
        Me.TAB_12.Controls.Add(Me.TXT_187)
        Me.TAB_12.Controls.Add(Me.LBL_188)
        Me.TAB_12.Controls.Add(Me.TXT_188)
        Me.TAB_12.Controls.Add(Me.LBL_189)
        Me.TAB_12.Controls.Add(Me.TXT_189)
        Me.TAB_12.Controls.Add(Me.LBL_190)
        Me.TAB_12.Controls.Add(Me.TXT_190)
        Me.TAB_12.Controls.Add(Me.LBL_191)
        Me.TAB_12.Controls.Add(Me.TXT_191)
        Me.TAB_12.Controls.Add(Me.LBL_192)
        Me.TAB_12.Controls.Add(Me.TXT_192)
        Me.TAB_12.Controls.Add(Me.LBL_193)
        Me.TAB_12.Controls.Add(Me.TXT_193)
        Me.TAB_12.Controls.Add(Me.LBL_194)
        Me.TAB_12.Controls.Add(Me.TXT_194)
        Me.TAB_12.Controls.Add(Me.LBL_195)
        Me.TAB_12.Controls.Add(Me.TXT_195)
        Me.TAB_12.Controls.Add(Me.LBL_196)
        Me.TAB_12.Controls.Add(Me.TXT_196)
        Me.TAB_12.Controls.Add(Me.LBL_197)
        Me.TAB_12.Controls.Add(Me.TXT_197)
        Me.TAB_12.Controls.Add(Me.LBL_198)
        Me.TAB_12.Controls.Add(Me.TXT_198)
        Me.TAB_12.Controls.Add(Me.LBL_199)
        Me.TAB_12.Controls.Add(Me.TXT_199)
        Me.TAB_12.Controls.Add(Me.LBL_200)
        Me.TAB_12.Controls.Add(Me.TXT_200)
        Me.TAB_12.Controls.Add(Me.LBL_201)
        Me.TAB_12.Controls.Add(Me.TXT_201)
        Me.TAB_12.Controls.Add(Me.LBL_202)
        Me.TAB_12.Controls.Add(Me.TXT_202)
        Me.TAB_12.Controls.Add(Me.LBL_203)
        Me.TAB_12.Controls.Add(Me.TXT_203)
        Me.TAB_12.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_12.UseVisualStyleBackColor = True
        Me.TAB_12.Location = New System.Drawing.Point(4, 22)
        Me.TAB_12.Name = "TAB_12"
        Me.TAB_12.Size = New System.Drawing.Size(986, 567)
        Me.TAB_12.TabIndex = 11
        Me.TAB_12.Text = "Valores 170-203"
        Me.TAB_13.Controls.Add(Me.LBL_204)
        Me.TAB_13.Controls.Add(Me.TXT_204)
        Me.TAB_13.Controls.Add(Me.LBL_205)
        Me.TAB_13.Controls.Add(Me.TXT_205)
        Me.TAB_13.Controls.Add(Me.LBL_206)
        Me.TAB_13.Controls.Add(Me.TXT_206)
        Me.TAB_13.Controls.Add(Me.LBL_207)
        Me.TAB_13.Controls.Add(Me.TXT_207)
        Me.TAB_13.Controls.Add(Me.LBL_208)
        Me.TAB_13.Controls.Add(Me.TXT_208)
        Me.TAB_13.Controls.Add(Me.LBL_209)
        Me.TAB_13.Controls.Add(Me.TXT_209)
        Me.TAB_13.Controls.Add(Me.LBL_210)
        Me.TAB_13.Controls.Add(Me.TXT_210)
        Me.TAB_13.Controls.Add(Me.LBL_211)
        Me.TAB_13.Controls.Add(Me.TXT_211)
        Me.TAB_13.Controls.Add(Me.LBL_212)
        Me.TAB_13.Controls.Add(Me.TXT_212)
        Me.TAB_13.Controls.Add(Me.LBL_213)
        Me.TAB_13.Controls.Add(Me.TXT_213)
        Me.TAB_13.Controls.Add(Me.LBL_214)
        Me.TAB_13.Controls.Add(Me.TXT_214)
        Me.TAB_13.Controls.Add(Me.LBL_215)
        Me.TAB_13.Controls.Add(Me.TXT_215)
        Me.TAB_13.Controls.Add(Me.LBL_216)
        Me.TAB_13.Controls.Add(Me.TXT_216)
        Me.TAB_13.Controls.Add(Me.LBL_217)
        Me.TAB_13.Controls.Add(Me.TXT_217)
        Me.TAB_13.Controls.Add(Me.LBL_218)
        Me.TAB_13.Controls.Add(Me.TXT_218)
        Me.TAB_13.Controls.Add(Me.LBL_219)
        Me.TAB_13.Controls.Add(Me.TXT_219)
        Me.TAB_13.Controls.Add(Me.LBL_220)
        Me.TAB_13.Controls.Add(Me.TXT_220)
        Me.TAB_13.Controls.Add(Me.LBL_221)
        Me.TAB_13.Controls.Add(Me.TXT_221)
        Me.TAB_13.Controls.Add(Me.LBL_222)
        Me.TAB_13.Controls.Add(Me.TXT_222)
        Me.TAB_13.Controls.Add(Me.LBL_223)
        Me.TAB_13.Controls.Add(Me.TXT_223)
        Me.TAB_13.Controls.Add(Me.LBL_224)
        Me.TAB_13.Controls.Add(Me.TXT_224)
        Me.TAB_13.Controls.Add(Me.LBL_225)
        Me.TAB_13.Controls.Add(Me.TXT_225)
        Me.TAB_13.Controls.Add(Me.LBL_226)
        Me.TAB_13.Controls.Add(Me.TXT_226)
        Me.TAB_13.Controls.Add(Me.LBL_227)
        Me.TAB_13.Controls.Add(Me.TXT_227)
        Me.TAB_13.Controls.Add(Me.LBL_228)
        Me.TAB_13.Controls.Add(Me.TXT_228)
        Me.TAB_13.Controls.Add(Me.LBL_229)
        Me.TAB_13.Controls.Add(Me.TXT_229)
        Me.TAB_13.Controls.Add(Me.LBL_230)
        Me.TAB_13.Controls.Add(Me.TXT_230)
        Me.TAB_13.Controls.Add(Me.LBL_231)
        Me.TAB_13.Controls.Add(Me.TXT_231)
        Me.TAB_13.Controls.Add(Me.LBL_232)
        Me.TAB_13.Controls.Add(Me.TXT_232)
        Me.TAB_13.Controls.Add(Me.LBL_233)
        Me.TAB_13.Controls.Add(Me.TXT_233)
        Me.TAB_13.Controls.Add(Me.LBL_234)
        Me.TAB_13.Controls.Add(Me.TXT_234)
        Me.TAB_13.Controls.Add(Me.LBL_235)
        Me.TAB_13.Controls.Add(Me.TXT_235)
        Me.TAB_13.Controls.Add(Me.LBL_236)
        Me.TAB_13.Controls.Add(Me.TXT_236)
        Me.TAB_13.Controls.Add(Me.LBL_237)
        Me.TAB_13.Controls.Add(Me.TXT_237)
        Me.TAB_13.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_13.UseVisualStyleBackColor = True
        Me.TAB_13.Location = New System.Drawing.Point(4, 22)
        Me.TAB_13.Name = "TAB_13"
        Me.TAB_13.Size = New System.Drawing.Size(986, 567)
        Me.TAB_13.TabIndex = 12
        Me.TAB_13.Text = "Valores 204-237"
        Me.TAB_14.Controls.Add(Me.LBL_238)
        Me.TAB_14.Controls.Add(Me.TXT_238)
        Me.TAB_14.Controls.Add(Me.LBL_239)
        Me.TAB_14.Controls.Add(Me.TXT_239)
        Me.TAB_14.Controls.Add(Me.LBL_240)
        Me.TAB_14.Controls.Add(Me.TXT_240)
        Me.TAB_14.Controls.Add(Me.LBL_241)
        Me.TAB_14.Controls.Add(Me.TXT_241)
        Me.TAB_14.Controls.Add(Me.LBL_242)
        Me.TAB_14.Controls.Add(Me.TXT_242)
        Me.TAB_14.Controls.Add(Me.LBL_243)
        Me.TAB_14.Controls.Add(Me.TXT_243)
        Me.TAB_14.Controls.Add(Me.LBL_244)
        Me.TAB_14.Controls.Add(Me.TXT_244)
        Me.TAB_14.Controls.Add(Me.LBL_245)
        Me.TAB_14.Controls.Add(Me.TXT_245)
        Me.TAB_14.Controls.Add(Me.LBL_246)
        Me.TAB_14.Controls.Add(Me.TXT_246)
        Me.TAB_14.Controls.Add(Me.LBL_247)
        Me.TAB_14.Controls.Add(Me.TXT_247)
        Me.TAB_14.Controls.Add(Me.LBL_248)
        Me.TAB_14.Controls.Add(Me.TXT_248)
        Me.TAB_14.Controls.Add(Me.LBL_249)
        Me.TAB_14.Controls.Add(Me.TXT_249)
        Me.TAB_14.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_14.UseVisualStyleBackColor = True
        Me.TAB_14.Location = New System.Drawing.Point(4, 22)
        Me.TAB_14.Name = "TAB_14"
        Me.TAB_14.Size = New System.Drawing.Size(986, 567)
        Me.TAB_14.TabIndex = 13
        Me.TAB_14.Text = "Valores 238-249"
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_1)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_2)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_3)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_4)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_5)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_6)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_7)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_8)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_9)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_10)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_11)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_12)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_13)
        Me.TbControl_Configuracoes.Controls.Add(Me.TAB_14)
        Me.TbControl_Configuracoes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TbControl_Configuracoes.Location = New System.Drawing.Point(12, 66)
        Me.TbControl_Configuracoes.Name = "TbControl_Configuracoes"
        Me.TbControl_Configuracoes.SelectedIndex = 0
        Me.TbControl_Configuracoes.Size = New System.Drawing.Size(994, 593)
        Me.TbControl_Configuracoes.TabIndex = 2
        '
        'FRM_Config
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1018, 671)
        Me.Controls.Add(Me.TbControl_Configuracoes)
        Me.Controls.Add(Me.BTN_Calibracao)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FRM_Config"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CONFIGURAÇÕES"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TAB_14.ResumeLayout(False)
        Me.TAB_14.PerformLayout()
        Me.TAB_13.ResumeLayout(False)
        Me.TAB_13.PerformLayout()
        Me.TAB_12.ResumeLayout(False)
        Me.TAB_12.PerformLayout()
        Me.TAB_11.ResumeLayout(False)
        Me.TAB_11.PerformLayout()
        Me.TAB_10.ResumeLayout(False)
        Me.TAB_10.PerformLayout()
        Me.TAB_9.ResumeLayout(False)
        Me.TAB_9.PerformLayout()
        Me.TAB_8.ResumeLayout(False)
        Me.TAB_8.PerformLayout()
        Me.TAB_7.ResumeLayout(False)
        Me.TAB_7.PerformLayout()
        Me.TAB_6.ResumeLayout(False)
        Me.TAB_6.PerformLayout()
        Me.TAB_5.ResumeLayout(False)
        Me.TAB_5.PerformLayout()
        Me.TAB_4.ResumeLayout(False)
        Me.TAB_4.PerformLayout()
        Me.TAB_3.ResumeLayout(False)
        Me.TAB_3.PerformLayout()
        Me.TAB_2.ResumeLayout(False)
        Me.TAB_2.PerformLayout()
        Me.TAB_1.ResumeLayout(False)
        Me.TAB_1.PerformLayout()
        Me.TbControl_Configuracoes.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TOOL_Salva As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents BTN_Calibracao As Button
    Friend WithEvents CHBOX_0 As CheckBox
    Friend WithEvents CHBOX_1 As CheckBox
    Friend WithEvents CHBOX_2 As CheckBox
    Friend WithEvents CHBOX_3 As CheckBox
    Friend WithEvents CHBOX_4 As CheckBox
    Friend WithEvents CHBOX_5 As CheckBox
    Friend WithEvents CHBOX_6 As CheckBox
    Friend WithEvents CHBOX_7 As CheckBox
    Friend WithEvents CHBOX_8 As CheckBox
    Friend WithEvents CHBOX_9 As CheckBox
    Friend WithEvents CHBOX_10 As CheckBox
    Friend WithEvents CHBOX_11 As CheckBox
    Friend WithEvents CHBOX_12 As CheckBox
    Friend WithEvents CHBOX_13 As CheckBox
    Friend WithEvents CHBOX_14 As CheckBox
    Friend WithEvents CHBOX_15 As CheckBox
    Friend WithEvents CHBOX_16 As CheckBox
    Friend WithEvents CHBOX_17 As CheckBox
    Friend WithEvents CHBOX_18 As CheckBox
    Friend WithEvents CHBOX_19 As CheckBox
    Friend WithEvents CHBOX_20 As CheckBox
    Friend WithEvents CHBOX_21 As CheckBox
    Friend WithEvents CHBOX_22 As CheckBox
    Friend WithEvents CHBOX_23 As CheckBox
    Friend WithEvents CHBOX_24 As CheckBox
    Friend WithEvents CHBOX_25 As CheckBox
    Friend WithEvents CHBOX_26 As CheckBox
    Friend WithEvents CHBOX_27 As CheckBox
    Friend WithEvents CHBOX_28 As CheckBox
    Friend WithEvents CHBOX_29 As CheckBox
    Friend WithEvents CHBOX_30 As CheckBox
    Friend WithEvents CHBOX_31 As CheckBox
    Friend WithEvents CHBOX_32 As CheckBox
    Friend WithEvents CHBOX_33 As CheckBox
    Friend WithEvents CHBOX_34 As CheckBox
    Friend WithEvents CHBOX_35 As CheckBox
    Friend WithEvents CHBOX_36 As CheckBox
    Friend WithEvents CHBOX_37 As CheckBox
    Friend WithEvents CHBOX_38 As CheckBox
    Friend WithEvents CHBOX_39 As CheckBox
    Friend WithEvents CHBOX_40 As CheckBox
    Friend WithEvents CHBOX_41 As CheckBox
    Friend WithEvents CHBOX_42 As CheckBox
    Friend WithEvents CHBOX_43 As CheckBox
    Friend WithEvents CHBOX_44 As CheckBox
    Friend WithEvents CHBOX_45 As CheckBox
    Friend WithEvents CHBOX_46 As CheckBox
    Friend WithEvents CHBOX_47 As CheckBox
    Friend WithEvents CHBOX_48 As CheckBox
    Friend WithEvents CHBOX_49 As CheckBox
    Friend WithEvents CHBOX_50 As CheckBox
    Friend WithEvents LBL_V_0 As Label
    Friend WithEvents TXT_V_0 As TextBox
    Friend WithEvents CMBBOX_0 As ComboBox
    Friend WithEvents LBL_V_1 As Label
    Friend WithEvents TXT_V_1 As TextBox
    Friend WithEvents CMBBOX_1 As ComboBox
    Friend WithEvents LBL_V_2 As Label
    Friend WithEvents TXT_V_2 As TextBox
    Friend WithEvents CMBBOX_2 As ComboBox
    Friend WithEvents LBL_V_3 As Label
    Friend WithEvents TXT_V_3 As TextBox
    Friend WithEvents CMBBOX_3 As ComboBox
    Friend WithEvents LBL_V_4 As Label
    Friend WithEvents TXT_V_4 As TextBox
    Friend WithEvents CMBBOX_4 As ComboBox
    Friend WithEvents LBL_V_5 As Label
    Friend WithEvents TXT_V_5 As TextBox
    Friend WithEvents CMBBOX_5 As ComboBox
    Friend WithEvents LBL_V_6 As Label
    Friend WithEvents TXT_V_6 As TextBox
    Friend WithEvents CMBBOX_6 As ComboBox
    Friend WithEvents LBL_V_7 As Label
    Friend WithEvents TXT_V_7 As TextBox
    Friend WithEvents CMBBOX_7 As ComboBox
    Friend WithEvents LBL_V_8 As Label
    Friend WithEvents TXT_V_8 As TextBox
    Friend WithEvents CMBBOX_8 As ComboBox
    Friend WithEvents LBL_V_9 As Label
    Friend WithEvents TXT_V_9 As TextBox
    Friend WithEvents CMBBOX_9 As ComboBox
    Friend WithEvents LBL_V_10 As Label
    Friend WithEvents TXT_V_10 As TextBox
    Friend WithEvents CMBBOX_10 As ComboBox
    Friend WithEvents LBL_V_11 As Label
    Friend WithEvents TXT_V_11 As TextBox
    Friend WithEvents CMBBOX_11 As ComboBox
    Friend WithEvents LBL_V_12 As Label
    Friend WithEvents TXT_V_12 As TextBox
    Friend WithEvents CMBBOX_12 As ComboBox
    Friend WithEvents LBL_V_13 As Label
    Friend WithEvents TXT_V_13 As TextBox
    Friend WithEvents CMBBOX_13 As ComboBox
    Friend WithEvents LBL_V_14 As Label
    Friend WithEvents TXT_V_14 As TextBox
    Friend WithEvents CMBBOX_14 As ComboBox
    Friend WithEvents LBL_V_15 As Label
    Friend WithEvents TXT_V_15 As TextBox
    Friend WithEvents CMBBOX_15 As ComboBox
    Friend WithEvents LBL_V_16 As Label
    Friend WithEvents TXT_V_16 As TextBox
    Friend WithEvents CMBBOX_16 As ComboBox
    Friend WithEvents LBL_V_17 As Label
    Friend WithEvents TXT_V_17 As TextBox
    Friend WithEvents CMBBOX_17 As ComboBox
    Friend WithEvents LBL_V_18 As Label
    Friend WithEvents TXT_V_18 As TextBox
    Friend WithEvents CMBBOX_18 As ComboBox
    Friend WithEvents LBL_V_19 As Label
    Friend WithEvents TXT_V_19 As TextBox
    Friend WithEvents CMBBOX_19 As ComboBox
    Friend WithEvents LBL_V_20 As Label
    Friend WithEvents TXT_V_20 As TextBox
    Friend WithEvents CMBBOX_20 As ComboBox
    Friend WithEvents LBL_V_21 As Label
    Friend WithEvents TXT_V_21 As TextBox
    Friend WithEvents CMBBOX_21 As ComboBox
    Friend WithEvents LBL_V_22 As Label
    Friend WithEvents TXT_V_22 As TextBox
    Friend WithEvents CMBBOX_22 As ComboBox
    Friend WithEvents LBL_V_23 As Label
    Friend WithEvents TXT_V_23 As TextBox
    Friend WithEvents CMBBOX_23 As ComboBox
    Friend WithEvents LBL_V_24 As Label
    Friend WithEvents TXT_V_24 As TextBox
    Friend WithEvents CMBBOX_24 As ComboBox
    Friend WithEvents LBL_V_25 As Label
    Friend WithEvents TXT_V_25 As TextBox
    Friend WithEvents CMBBOX_25 As ComboBox
    Friend WithEvents LBL_V_26 As Label
    Friend WithEvents TXT_V_26 As TextBox
    Friend WithEvents CMBBOX_26 As ComboBox
    Friend WithEvents LBL_V_27 As Label
    Friend WithEvents TXT_V_27 As TextBox
    Friend WithEvents CMBBOX_27 As ComboBox
    Friend WithEvents LBL_V_28 As Label
    Friend WithEvents TXT_V_28 As TextBox
    Friend WithEvents CMBBOX_28 As ComboBox
    Friend WithEvents LBL_V_29 As Label
    Friend WithEvents TXT_V_29 As TextBox
    Friend WithEvents CMBBOX_29 As ComboBox
    Friend WithEvents LBL_V_30 As Label
    Friend WithEvents TXT_V_30 As TextBox
    Friend WithEvents CMBBOX_30 As ComboBox
    Friend WithEvents LBL_V_31 As Label
    Friend WithEvents TXT_V_31 As TextBox
    Friend WithEvents CMBBOX_31 As ComboBox
    Friend WithEvents LBL_V_32 As Label
    Friend WithEvents TXT_V_32 As TextBox
    Friend WithEvents CMBBOX_32 As ComboBox
    Friend WithEvents LBL_V_33 As Label
    Friend WithEvents TXT_V_33 As TextBox
    Friend WithEvents CMBBOX_33 As ComboBox
    Friend WithEvents LBL_V_34 As Label
    Friend WithEvents TXT_V_34 As TextBox
    Friend WithEvents CMBBOX_34 As ComboBox
    Friend WithEvents LBL_V_35 As Label
    Friend WithEvents TXT_V_35 As TextBox
    Friend WithEvents CMBBOX_35 As ComboBox
    Friend WithEvents LBL_V_36 As Label
    Friend WithEvents TXT_V_36 As TextBox
    Friend WithEvents CMBBOX_36 As ComboBox
    Friend WithEvents LBL_V_37 As Label
    Friend WithEvents TXT_V_37 As TextBox
    Friend WithEvents CMBBOX_37 As ComboBox
    Friend WithEvents LBL_V_38 As Label
    Friend WithEvents TXT_V_38 As TextBox
    Friend WithEvents CMBBOX_38 As ComboBox
    Friend WithEvents LBL_V_39 As Label
    Friend WithEvents TXT_V_39 As TextBox
    Friend WithEvents CMBBOX_39 As ComboBox
    Friend WithEvents LBL_V_40 As Label
    Friend WithEvents TXT_V_40 As TextBox
    Friend WithEvents CMBBOX_40 As ComboBox
    Friend WithEvents LBL_V_41 As Label
    Friend WithEvents TXT_V_41 As TextBox
    Friend WithEvents CMBBOX_41 As ComboBox
    Friend WithEvents LBL_V_42 As Label
    Friend WithEvents TXT_V_42 As TextBox
    Friend WithEvents CMBBOX_42 As ComboBox
    Friend WithEvents LBL_V_43 As Label
    Friend WithEvents TXT_V_43 As TextBox
    Friend WithEvents CMBBOX_43 As ComboBox
    Friend WithEvents LBL_V_44 As Label
    Friend WithEvents TXT_V_44 As TextBox
    Friend WithEvents CMBBOX_44 As ComboBox
    Friend WithEvents LBL_V_45 As Label
    Friend WithEvents TXT_V_45 As TextBox
    Friend WithEvents CMBBOX_45 As ComboBox
    Friend WithEvents LBL_V_46 As Label
    Friend WithEvents TXT_V_46 As TextBox
    Friend WithEvents CMBBOX_46 As ComboBox
    Friend WithEvents LBL_V_47 As Label
    Friend WithEvents TXT_V_47 As TextBox
    Friend WithEvents CMBBOX_47 As ComboBox
    Friend WithEvents LBL_V_48 As Label
    Friend WithEvents TXT_V_48 As TextBox
    Friend WithEvents CMBBOX_48 As ComboBox
    Friend WithEvents LBL_V_49 As Label
    Friend WithEvents TXT_V_49 As TextBox
    Friend WithEvents CMBBOX_49 As ComboBox
    Friend WithEvents LBL_V_50 As Label
    Friend WithEvents TXT_V_50 As TextBox
    Friend WithEvents CMBBOX_50 As ComboBox
    Friend WithEvents LBL_250 As Label
    Friend WithEvents TXT_250 As TextBox
    Friend WithEvents LBL_251 As Label
    Friend WithEvents TXT_251 As TextBox
    Friend WithEvents LBL_252 As Label
    Friend WithEvents TXT_252 As TextBox
    Friend WithEvents LBL_253 As Label
    Friend WithEvents TXT_253 As TextBox
    Friend WithEvents LBL_254 As Label
    Friend WithEvents TXT_254 As TextBox
    Friend WithEvents LBL_255 As Label
    Friend WithEvents TXT_255 As TextBox
    Friend WithEvents LBL_256 As Label
    Friend WithEvents TXT_256 As TextBox
    Friend WithEvents LBL_257 As Label
    Friend WithEvents TXT_257 As TextBox
    Friend WithEvents LBL_258 As Label
    Friend WithEvents TXT_258 As TextBox
    Friend WithEvents LBL_259 As Label
    Friend WithEvents TXT_259 As TextBox
    Friend WithEvents LBL_260 As Label
    Friend WithEvents TXT_260 As TextBox
    Friend WithEvents LBL_261 As Label
    Friend WithEvents TXT_261 As TextBox
    Friend WithEvents LBL_262 As Label
    Friend WithEvents TXT_262 As TextBox
    Friend WithEvents LBL_263 As Label
    Friend WithEvents TXT_263 As TextBox
    Friend WithEvents LBL_264 As Label
    Friend WithEvents TXT_264 As TextBox
    Friend WithEvents LBL_265 As Label
    Friend WithEvents TXT_265 As TextBox
    Friend WithEvents LBL_266 As Label
    Friend WithEvents TXT_266 As TextBox
    Friend WithEvents LBL_267 As Label
    Friend WithEvents TXT_267 As TextBox
    Friend WithEvents LBL_268 As Label
    Friend WithEvents TXT_268 As TextBox
    Friend WithEvents LBL_269 As Label
    Friend WithEvents TXT_269 As TextBox
    Friend WithEvents LBL_270 As Label
    Friend WithEvents TXT_270 As TextBox
    Friend WithEvents LBL_271 As Label
    Friend WithEvents TXT_271 As TextBox
    Friend WithEvents LBL_272 As Label
    Friend WithEvents TXT_272 As TextBox
    Friend WithEvents LBL_273 As Label
    Friend WithEvents TXT_273 As TextBox
    Friend WithEvents LBL_274 As Label
    Friend WithEvents TXT_274 As TextBox
    Friend WithEvents LBL_275 As Label
    Friend WithEvents TXT_275 As TextBox
    Friend WithEvents LBL_276 As Label
    Friend WithEvents TXT_276 As TextBox
    Friend WithEvents LBL_277 As Label
    Friend WithEvents TXT_277 As TextBox
    Friend WithEvents LBL_278 As Label
    Friend WithEvents TXT_278 As TextBox
    Friend WithEvents LBL_279 As Label
    Friend WithEvents TXT_279 As TextBox
    Friend WithEvents LBL_280 As Label
    Friend WithEvents TXT_280 As TextBox
    Friend WithEvents LBL_281 As Label
    Friend WithEvents TXT_281 As TextBox
    Friend WithEvents LBL_282 As Label
    Friend WithEvents TXT_282 As TextBox
    Friend WithEvents LBL_283 As Label
    Friend WithEvents TXT_283 As TextBox
    Friend WithEvents LBL_284 As Label
    Friend WithEvents TXT_284 As TextBox
    Friend WithEvents LBL_285 As Label
    Friend WithEvents TXT_285 As TextBox
    Friend WithEvents LBL_286 As Label
    Friend WithEvents TXT_286 As TextBox
    Friend WithEvents LBL_287 As Label
    Friend WithEvents TXT_287 As TextBox
    Friend WithEvents LBL_288 As Label
    Friend WithEvents TXT_288 As TextBox
    Friend WithEvents LBL_289 As Label
    Friend WithEvents TXT_289 As TextBox
    Friend WithEvents LBL_290 As Label
    Friend WithEvents TXT_290 As TextBox
    Friend WithEvents LBL_291 As Label
    Friend WithEvents TXT_291 As TextBox
    Friend WithEvents LBL_292 As Label
    Friend WithEvents TXT_292 As TextBox
    Friend WithEvents LBL_293 As Label
    Friend WithEvents TXT_293 As TextBox
    Friend WithEvents LBL_294 As Label
    Friend WithEvents TXT_294 As TextBox
    Friend WithEvents LBL_295 As Label
    Friend WithEvents TXT_295 As TextBox
    Friend WithEvents LBL_296 As Label
    Friend WithEvents TXT_296 As TextBox
    Friend WithEvents LBL_297 As Label
    Friend WithEvents TXT_297 As TextBox
    Friend WithEvents LBL_298 As Label
    Friend WithEvents TXT_298 As TextBox
    Friend WithEvents LBL_299 As Label
    Friend WithEvents TXT_299 As TextBox
    Friend WithEvents LBL_0 As Label
    Friend WithEvents TXT_0 As TextBox
    Friend WithEvents LBL_1 As Label
    Friend WithEvents TXT_1 As TextBox
    Friend WithEvents LBL_2 As Label
    Friend WithEvents TXT_2 As TextBox
    Friend WithEvents LBL_3 As Label
    Friend WithEvents TXT_3 As TextBox
    Friend WithEvents LBL_4 As Label
    Friend WithEvents TXT_4 As TextBox
    Friend WithEvents LBL_5 As Label
    Friend WithEvents TXT_5 As TextBox
    Friend WithEvents LBL_6 As Label
    Friend WithEvents TXT_6 As TextBox
    Friend WithEvents LBL_7 As Label
    Friend WithEvents TXT_7 As TextBox
    Friend WithEvents LBL_8 As Label
    Friend WithEvents TXT_8 As TextBox
    Friend WithEvents LBL_9 As Label
    Friend WithEvents TXT_9 As TextBox
    Friend WithEvents LBL_10 As Label
    Friend WithEvents TXT_10 As TextBox
    Friend WithEvents LBL_11 As Label
    Friend WithEvents TXT_11 As TextBox
    Friend WithEvents LBL_12 As Label
    Friend WithEvents TXT_12 As TextBox
    Friend WithEvents LBL_13 As Label
    Friend WithEvents TXT_13 As TextBox
    Friend WithEvents LBL_14 As Label
    Friend WithEvents TXT_14 As TextBox
    Friend WithEvents LBL_15 As Label
    Friend WithEvents TXT_15 As TextBox
    Friend WithEvents LBL_16 As Label
    Friend WithEvents TXT_16 As TextBox
    Friend WithEvents LBL_17 As Label
    Friend WithEvents TXT_17 As TextBox
    Friend WithEvents LBL_18 As Label
    Friend WithEvents TXT_18 As TextBox
    Friend WithEvents LBL_19 As Label
    Friend WithEvents TXT_19 As TextBox
    Friend WithEvents LBL_20 As Label
    Friend WithEvents TXT_20 As TextBox
    Friend WithEvents LBL_21 As Label
    Friend WithEvents TXT_21 As TextBox
    Friend WithEvents LBL_22 As Label
    Friend WithEvents TXT_22 As TextBox
    Friend WithEvents LBL_23 As Label
    Friend WithEvents TXT_23 As TextBox
    Friend WithEvents LBL_24 As Label
    Friend WithEvents TXT_24 As TextBox
    Friend WithEvents LBL_25 As Label
    Friend WithEvents TXT_25 As TextBox
    Friend WithEvents LBL_26 As Label
    Friend WithEvents TXT_26 As TextBox
    Friend WithEvents LBL_27 As Label
    Friend WithEvents TXT_27 As TextBox
    Friend WithEvents LBL_28 As Label
    Friend WithEvents TXT_28 As TextBox
    Friend WithEvents LBL_29 As Label
    Friend WithEvents TXT_29 As TextBox
    Friend WithEvents LBL_30 As Label
    Friend WithEvents TXT_30 As TextBox
    Friend WithEvents LBL_31 As Label
    Friend WithEvents TXT_31 As TextBox
    Friend WithEvents LBL_32 As Label
    Friend WithEvents TXT_32 As TextBox
    Friend WithEvents LBL_33 As Label
    Friend WithEvents TXT_33 As TextBox
    Friend WithEvents LBL_34 As Label
    Friend WithEvents TXT_34 As TextBox
    Friend WithEvents LBL_35 As Label
    Friend WithEvents TXT_35 As TextBox
    Friend WithEvents LBL_36 As Label
    Friend WithEvents TXT_36 As TextBox
    Friend WithEvents LBL_37 As Label
    Friend WithEvents TXT_37 As TextBox
    Friend WithEvents LBL_38 As Label
    Friend WithEvents TXT_38 As TextBox
    Friend WithEvents LBL_39 As Label
    Friend WithEvents TXT_39 As TextBox
    Friend WithEvents LBL_40 As Label
    Friend WithEvents TXT_40 As TextBox
    Friend WithEvents LBL_41 As Label
    Friend WithEvents TXT_41 As TextBox
    Friend WithEvents LBL_42 As Label
    Friend WithEvents TXT_42 As TextBox
    Friend WithEvents LBL_43 As Label
    Friend WithEvents TXT_43 As TextBox
    Friend WithEvents LBL_44 As Label
    Friend WithEvents TXT_44 As TextBox
    Friend WithEvents LBL_45 As Label
    Friend WithEvents TXT_45 As TextBox
    Friend WithEvents LBL_46 As Label
    Friend WithEvents TXT_46 As TextBox
    Friend WithEvents LBL_47 As Label
    Friend WithEvents TXT_47 As TextBox
    Friend WithEvents LBL_48 As Label
    Friend WithEvents TXT_48 As TextBox
    Friend WithEvents LBL_49 As Label
    Friend WithEvents TXT_49 As TextBox
    Friend WithEvents LBL_50 As Label
    Friend WithEvents TXT_50 As TextBox
    Friend WithEvents LBL_51 As Label
    Friend WithEvents TXT_51 As TextBox
    Friend WithEvents LBL_52 As Label
    Friend WithEvents TXT_52 As TextBox
    Friend WithEvents LBL_53 As Label
    Friend WithEvents TXT_53 As TextBox
    Friend WithEvents LBL_54 As Label
    Friend WithEvents TXT_54 As TextBox
    Friend WithEvents LBL_55 As Label
    Friend WithEvents TXT_55 As TextBox
    Friend WithEvents LBL_56 As Label
    Friend WithEvents TXT_56 As TextBox
    Friend WithEvents LBL_57 As Label
    Friend WithEvents TXT_57 As TextBox
    Friend WithEvents LBL_58 As Label
    Friend WithEvents TXT_58 As TextBox
    Friend WithEvents LBL_59 As Label
    Friend WithEvents TXT_59 As TextBox
    Friend WithEvents LBL_60 As Label
    Friend WithEvents TXT_60 As TextBox
    Friend WithEvents LBL_61 As Label
    Friend WithEvents TXT_61 As TextBox
    Friend WithEvents LBL_62 As Label
    Friend WithEvents TXT_62 As TextBox
    Friend WithEvents LBL_63 As Label
    Friend WithEvents TXT_63 As TextBox
    Friend WithEvents LBL_64 As Label
    Friend WithEvents TXT_64 As TextBox
    Friend WithEvents LBL_65 As Label
    Friend WithEvents TXT_65 As TextBox
    Friend WithEvents LBL_66 As Label
    Friend WithEvents TXT_66 As TextBox
    Friend WithEvents LBL_67 As Label
    Friend WithEvents TXT_67 As TextBox
    Friend WithEvents LBL_68 As Label
    Friend WithEvents TXT_68 As TextBox
    Friend WithEvents LBL_69 As Label
    Friend WithEvents TXT_69 As TextBox
    Friend WithEvents LBL_70 As Label
    Friend WithEvents TXT_70 As TextBox
    Friend WithEvents LBL_71 As Label
    Friend WithEvents TXT_71 As TextBox
    Friend WithEvents LBL_72 As Label
    Friend WithEvents TXT_72 As TextBox
    Friend WithEvents LBL_73 As Label
    Friend WithEvents TXT_73 As TextBox
    Friend WithEvents LBL_74 As Label
    Friend WithEvents TXT_74 As TextBox
    Friend WithEvents LBL_75 As Label
    Friend WithEvents TXT_75 As TextBox
    Friend WithEvents LBL_76 As Label
    Friend WithEvents TXT_76 As TextBox
    Friend WithEvents LBL_77 As Label
    Friend WithEvents TXT_77 As TextBox
    Friend WithEvents LBL_78 As Label
    Friend WithEvents TXT_78 As TextBox
    Friend WithEvents LBL_79 As Label
    Friend WithEvents TXT_79 As TextBox
    Friend WithEvents LBL_80 As Label
    Friend WithEvents TXT_80 As TextBox
    Friend WithEvents LBL_81 As Label
    Friend WithEvents TXT_81 As TextBox
    Friend WithEvents LBL_82 As Label
    Friend WithEvents TXT_82 As TextBox
    Friend WithEvents LBL_83 As Label
    Friend WithEvents TXT_83 As TextBox
    Friend WithEvents LBL_84 As Label
    Friend WithEvents TXT_84 As TextBox
    Friend WithEvents LBL_85 As Label
    Friend WithEvents TXT_85 As TextBox
    Friend WithEvents LBL_86 As Label
    Friend WithEvents TXT_86 As TextBox
    Friend WithEvents LBL_87 As Label
    Friend WithEvents TXT_87 As TextBox
    Friend WithEvents LBL_88 As Label
    Friend WithEvents TXT_88 As TextBox
    Friend WithEvents LBL_89 As Label
    Friend WithEvents TXT_89 As TextBox
    Friend WithEvents LBL_90 As Label
    Friend WithEvents TXT_90 As TextBox
    Friend WithEvents LBL_91 As Label
    Friend WithEvents TXT_91 As TextBox
    Friend WithEvents LBL_92 As Label
    Friend WithEvents TXT_92 As TextBox
    Friend WithEvents LBL_93 As Label
    Friend WithEvents TXT_93 As TextBox
    Friend WithEvents LBL_94 As Label
    Friend WithEvents TXT_94 As TextBox
    Friend WithEvents LBL_95 As Label
    Friend WithEvents TXT_95 As TextBox
    Friend WithEvents LBL_96 As Label
    Friend WithEvents TXT_96 As TextBox
    Friend WithEvents LBL_97 As Label
    Friend WithEvents TXT_97 As TextBox
    Friend WithEvents LBL_98 As Label
    Friend WithEvents TXT_98 As TextBox
    Friend WithEvents LBL_99 As Label
    Friend WithEvents TXT_99 As TextBox
    Friend WithEvents LBL_100 As Label
    Friend WithEvents TXT_100 As TextBox
    Friend WithEvents LBL_101 As Label
    Friend WithEvents TXT_101 As TextBox
    Friend WithEvents LBL_102 As Label
    Friend WithEvents TXT_102 As TextBox
    Friend WithEvents LBL_103 As Label
    Friend WithEvents TXT_103 As TextBox
    Friend WithEvents LBL_104 As Label
    Friend WithEvents TXT_104 As TextBox
    Friend WithEvents LBL_105 As Label
    Friend WithEvents TXT_105 As TextBox
    Friend WithEvents LBL_106 As Label
    Friend WithEvents TXT_106 As TextBox
    Friend WithEvents LBL_107 As Label
    Friend WithEvents TXT_107 As TextBox
    Friend WithEvents LBL_108 As Label
    Friend WithEvents TXT_108 As TextBox
    Friend WithEvents LBL_109 As Label
    Friend WithEvents TXT_109 As TextBox
    Friend WithEvents LBL_110 As Label
    Friend WithEvents TXT_110 As TextBox
    Friend WithEvents LBL_111 As Label
    Friend WithEvents TXT_111 As TextBox
    Friend WithEvents LBL_112 As Label
    Friend WithEvents TXT_112 As TextBox
    Friend WithEvents LBL_113 As Label
    Friend WithEvents TXT_113 As TextBox
    Friend WithEvents LBL_114 As Label
    Friend WithEvents TXT_114 As TextBox
    Friend WithEvents LBL_115 As Label
    Friend WithEvents TXT_115 As TextBox
    Friend WithEvents LBL_116 As Label
    Friend WithEvents TXT_116 As TextBox
    Friend WithEvents LBL_117 As Label
    Friend WithEvents TXT_117 As TextBox
    Friend WithEvents LBL_118 As Label
    Friend WithEvents TXT_118 As TextBox
    Friend WithEvents LBL_119 As Label
    Friend WithEvents TXT_119 As TextBox
    Friend WithEvents LBL_120 As Label
    Friend WithEvents TXT_120 As TextBox
    Friend WithEvents LBL_121 As Label
    Friend WithEvents TXT_121 As TextBox
    Friend WithEvents LBL_122 As Label
    Friend WithEvents TXT_122 As TextBox
    Friend WithEvents LBL_123 As Label
    Friend WithEvents TXT_123 As TextBox
    Friend WithEvents LBL_124 As Label
    Friend WithEvents TXT_124 As TextBox
    Friend WithEvents LBL_125 As Label
    Friend WithEvents TXT_125 As TextBox
    Friend WithEvents LBL_126 As Label
    Friend WithEvents TXT_126 As TextBox
    Friend WithEvents LBL_127 As Label
    Friend WithEvents TXT_127 As TextBox
    Friend WithEvents LBL_128 As Label
    Friend WithEvents TXT_128 As TextBox
    Friend WithEvents LBL_129 As Label
    Friend WithEvents TXT_129 As TextBox
    Friend WithEvents LBL_130 As Label
    Friend WithEvents TXT_130 As TextBox
    Friend WithEvents LBL_131 As Label
    Friend WithEvents TXT_131 As TextBox
    Friend WithEvents LBL_132 As Label
    Friend WithEvents TXT_132 As TextBox
    Friend WithEvents LBL_133 As Label
    Friend WithEvents TXT_133 As TextBox
    Friend WithEvents LBL_134 As Label
    Friend WithEvents TXT_134 As TextBox
    Friend WithEvents LBL_135 As Label
    Friend WithEvents TXT_135 As TextBox
    Friend WithEvents LBL_136 As Label
    Friend WithEvents TXT_136 As TextBox
    Friend WithEvents LBL_137 As Label
    Friend WithEvents TXT_137 As TextBox
    Friend WithEvents LBL_138 As Label
    Friend WithEvents TXT_138 As TextBox
    Friend WithEvents LBL_139 As Label
    Friend WithEvents TXT_139 As TextBox
    Friend WithEvents LBL_140 As Label
    Friend WithEvents TXT_140 As TextBox
    Friend WithEvents LBL_141 As Label
    Friend WithEvents TXT_141 As TextBox
    Friend WithEvents LBL_142 As Label
    Friend WithEvents TXT_142 As TextBox
    Friend WithEvents LBL_143 As Label
    Friend WithEvents TXT_143 As TextBox
    Friend WithEvents LBL_144 As Label
    Friend WithEvents TXT_144 As TextBox
    Friend WithEvents LBL_145 As Label
    Friend WithEvents TXT_145 As TextBox
    Friend WithEvents LBL_146 As Label
    Friend WithEvents TXT_146 As TextBox
    Friend WithEvents LBL_147 As Label
    Friend WithEvents TXT_147 As TextBox
    Friend WithEvents LBL_148 As Label
    Friend WithEvents TXT_148 As TextBox
    Friend WithEvents LBL_149 As Label
    Friend WithEvents TXT_149 As TextBox
    Friend WithEvents LBL_150 As Label
    Friend WithEvents TXT_150 As TextBox
    Friend WithEvents LBL_151 As Label
    Friend WithEvents TXT_151 As TextBox
    Friend WithEvents LBL_152 As Label
    Friend WithEvents TXT_152 As TextBox
    Friend WithEvents LBL_153 As Label
    Friend WithEvents TXT_153 As TextBox
    Friend WithEvents LBL_154 As Label
    Friend WithEvents TXT_154 As TextBox
    Friend WithEvents LBL_155 As Label
    Friend WithEvents TXT_155 As TextBox
    Friend WithEvents LBL_156 As Label
    Friend WithEvents TXT_156 As TextBox
    Friend WithEvents LBL_157 As Label
    Friend WithEvents TXT_157 As TextBox
    Friend WithEvents LBL_158 As Label
    Friend WithEvents TXT_158 As TextBox
    Friend WithEvents LBL_159 As Label
    Friend WithEvents TXT_159 As TextBox
    Friend WithEvents LBL_160 As Label
    Friend WithEvents TXT_160 As TextBox
    Friend WithEvents LBL_161 As Label
    Friend WithEvents TXT_161 As TextBox
    Friend WithEvents LBL_162 As Label
    Friend WithEvents TXT_162 As TextBox
    Friend WithEvents LBL_163 As Label
    Friend WithEvents TXT_163 As TextBox
    Friend WithEvents LBL_164 As Label
    Friend WithEvents TXT_164 As TextBox
    Friend WithEvents LBL_165 As Label
    Friend WithEvents TXT_165 As TextBox
    Friend WithEvents LBL_166 As Label
    Friend WithEvents TXT_166 As TextBox
    Friend WithEvents LBL_167 As Label
    Friend WithEvents TXT_167 As TextBox
    Friend WithEvents LBL_168 As Label
    Friend WithEvents TXT_168 As TextBox
    Friend WithEvents LBL_169 As Label
    Friend WithEvents TXT_169 As TextBox
    Friend WithEvents LBL_170 As Label
    Friend WithEvents TXT_170 As TextBox
    Friend WithEvents LBL_171 As Label
    Friend WithEvents TXT_171 As TextBox
    Friend WithEvents LBL_172 As Label
    Friend WithEvents TXT_172 As TextBox
    Friend WithEvents LBL_173 As Label
    Friend WithEvents TXT_173 As TextBox
    Friend WithEvents LBL_174 As Label
    Friend WithEvents TXT_174 As TextBox
    Friend WithEvents LBL_175 As Label
    Friend WithEvents TXT_175 As TextBox
    Friend WithEvents LBL_176 As Label
    Friend WithEvents TXT_176 As TextBox
    Friend WithEvents LBL_177 As Label
    Friend WithEvents TXT_177 As TextBox
    Friend WithEvents LBL_178 As Label
    Friend WithEvents TXT_178 As TextBox
    Friend WithEvents LBL_179 As Label
    Friend WithEvents TXT_179 As TextBox
    Friend WithEvents LBL_180 As Label
    Friend WithEvents TXT_180 As TextBox
    Friend WithEvents LBL_181 As Label
    Friend WithEvents TXT_181 As TextBox
    Friend WithEvents LBL_182 As Label
    Friend WithEvents TXT_182 As TextBox
    Friend WithEvents LBL_183 As Label
    Friend WithEvents TXT_183 As TextBox
    Friend WithEvents LBL_184 As Label
    Friend WithEvents TXT_184 As TextBox
    Friend WithEvents LBL_185 As Label
    Friend WithEvents TXT_185 As TextBox
    Friend WithEvents LBL_186 As Label
    Friend WithEvents TXT_186 As TextBox
    Friend WithEvents LBL_187 As Label
    Friend WithEvents TXT_187 As TextBox
    Friend WithEvents LBL_188 As Label
    Friend WithEvents TXT_188 As TextBox
    Friend WithEvents LBL_189 As Label
    Friend WithEvents TXT_189 As TextBox
    Friend WithEvents LBL_190 As Label
    Friend WithEvents TXT_190 As TextBox
    Friend WithEvents LBL_191 As Label
    Friend WithEvents TXT_191 As TextBox
    Friend WithEvents LBL_192 As Label
    Friend WithEvents TXT_192 As TextBox
    Friend WithEvents LBL_193 As Label
    Friend WithEvents TXT_193 As TextBox
    Friend WithEvents LBL_194 As Label
    Friend WithEvents TXT_194 As TextBox
    Friend WithEvents LBL_195 As Label
    Friend WithEvents TXT_195 As TextBox
    Friend WithEvents LBL_196 As Label
    Friend WithEvents TXT_196 As TextBox
    Friend WithEvents LBL_197 As Label
    Friend WithEvents TXT_197 As TextBox
    Friend WithEvents LBL_198 As Label
    Friend WithEvents TXT_198 As TextBox
    Friend WithEvents LBL_199 As Label
    Friend WithEvents TXT_199 As TextBox
    Friend WithEvents LBL_200 As Label
    Friend WithEvents TXT_200 As TextBox
    Friend WithEvents LBL_201 As Label
    Friend WithEvents TXT_201 As TextBox
    Friend WithEvents LBL_202 As Label
    Friend WithEvents TXT_202 As TextBox
    Friend WithEvents LBL_203 As Label
    Friend WithEvents TXT_203 As TextBox
    Friend WithEvents LBL_204 As Label
    Friend WithEvents TXT_204 As TextBox
    Friend WithEvents LBL_205 As Label
    Friend WithEvents TXT_205 As TextBox
    Friend WithEvents LBL_206 As Label
    Friend WithEvents TXT_206 As TextBox
    Friend WithEvents LBL_207 As Label
    Friend WithEvents TXT_207 As TextBox
    Friend WithEvents LBL_208 As Label
    Friend WithEvents TXT_208 As TextBox
    Friend WithEvents LBL_209 As Label
    Friend WithEvents TXT_209 As TextBox
    Friend WithEvents LBL_210 As Label
    Friend WithEvents TXT_210 As TextBox
    Friend WithEvents LBL_211 As Label
    Friend WithEvents TXT_211 As TextBox
    Friend WithEvents LBL_212 As Label
    Friend WithEvents TXT_212 As TextBox
    Friend WithEvents LBL_213 As Label
    Friend WithEvents TXT_213 As TextBox
    Friend WithEvents LBL_214 As Label
    Friend WithEvents TXT_214 As TextBox
    Friend WithEvents LBL_215 As Label
    Friend WithEvents TXT_215 As TextBox
    Friend WithEvents LBL_216 As Label
    Friend WithEvents TXT_216 As TextBox
    Friend WithEvents LBL_217 As Label
    Friend WithEvents TXT_217 As TextBox
    Friend WithEvents LBL_218 As Label
    Friend WithEvents TXT_218 As TextBox
    Friend WithEvents LBL_219 As Label
    Friend WithEvents TXT_219 As TextBox
    Friend WithEvents LBL_220 As Label
    Friend WithEvents TXT_220 As TextBox
    Friend WithEvents LBL_221 As Label
    Friend WithEvents TXT_221 As TextBox
    Friend WithEvents LBL_222 As Label
    Friend WithEvents TXT_222 As TextBox
    Friend WithEvents LBL_223 As Label
    Friend WithEvents TXT_223 As TextBox
    Friend WithEvents LBL_224 As Label
    Friend WithEvents TXT_224 As TextBox
    Friend WithEvents LBL_225 As Label
    Friend WithEvents TXT_225 As TextBox
    Friend WithEvents LBL_226 As Label
    Friend WithEvents TXT_226 As TextBox
    Friend WithEvents LBL_227 As Label
    Friend WithEvents TXT_227 As TextBox
    Friend WithEvents LBL_228 As Label
    Friend WithEvents TXT_228 As TextBox
    Friend WithEvents LBL_229 As Label
    Friend WithEvents TXT_229 As TextBox
    Friend WithEvents LBL_230 As Label
    Friend WithEvents TXT_230 As TextBox
    Friend WithEvents LBL_231 As Label
    Friend WithEvents TXT_231 As TextBox
    Friend WithEvents LBL_232 As Label
    Friend WithEvents TXT_232 As TextBox
    Friend WithEvents LBL_233 As Label
    Friend WithEvents TXT_233 As TextBox
    Friend WithEvents LBL_234 As Label
    Friend WithEvents TXT_234 As TextBox
    Friend WithEvents LBL_235 As Label
    Friend WithEvents TXT_235 As TextBox
    Friend WithEvents LBL_236 As Label
    Friend WithEvents TXT_236 As TextBox
    Friend WithEvents LBL_237 As Label
    Friend WithEvents TXT_237 As TextBox
    Friend WithEvents LBL_238 As Label
    Friend WithEvents TXT_238 As TextBox
    Friend WithEvents LBL_239 As Label
    Friend WithEvents TXT_239 As TextBox
    Friend WithEvents LBL_240 As Label
    Friend WithEvents TXT_240 As TextBox
    Friend WithEvents LBL_241 As Label
    Friend WithEvents TXT_241 As TextBox
    Friend WithEvents LBL_242 As Label
    Friend WithEvents TXT_242 As TextBox
    Friend WithEvents LBL_243 As Label
    Friend WithEvents TXT_243 As TextBox
    Friend WithEvents LBL_244 As Label
    Friend WithEvents TXT_244 As TextBox
    Friend WithEvents LBL_245 As Label
    Friend WithEvents TXT_245 As TextBox
    Friend WithEvents LBL_246 As Label
    Friend WithEvents TXT_246 As TextBox
    Friend WithEvents LBL_247 As Label
    Friend WithEvents TXT_247 As TextBox
    Friend WithEvents LBL_248 As Label
    Friend WithEvents TXT_248 As TextBox
    Friend WithEvents LBL_249 As Label
    Friend WithEvents TXT_249 As TextBox
    Friend WithEvents TAB_1 As TabPage
    Friend WithEvents TAB_2 As TabPage
    Friend WithEvents TAB_3 As TabPage
    Friend WithEvents TAB_4 As TabPage
    Friend WithEvents TAB_5 As TabPage
    Friend WithEvents TAB_6 As TabPage
    Friend WithEvents TAB_7 As TabPage
    Friend WithEvents TAB_8 As TabPage
    Friend WithEvents TAB_9 As TabPage
    Friend WithEvents TAB_10 As TabPage
    Friend WithEvents TAB_11 As TabPage
    Friend WithEvents TAB_12 As TabPage
    Friend WithEvents TAB_13 As TabPage
    Friend WithEvents TAB_14 As TabPage
    Friend WithEvents TbControl_Configuracoes As TabControl
End Class
