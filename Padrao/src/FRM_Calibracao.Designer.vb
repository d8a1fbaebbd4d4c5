<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FRM_Calibracao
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
        Me.TIMER_IHM_Calibra = New System.Windows.Forms.Timer(Me.components)
        Me.LBL_300 = New System.Windows.Forms.Label()
        Me.TXT_300 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_0 = New System.Windows.Forms.Button()
        Me.LBL_301 = New System.Windows.Forms.Label()
        Me.TXT_301 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_0 = New System.Windows.Forms.Button()
        Me.LBL_302 = New System.Windows.Forms.Label()
        Me.TXT_302 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_0 = New System.Windows.Forms.Button()
        Me.LBL_303 = New System.Windows.Forms.Label()
        Me.TXT_303 = New System.Windows.Forms.TextBox()
        Me.LBL_304 = New System.Windows.Forms.Label()
        Me.TXT_304 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_0 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_0 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_0 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_0 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_0 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_0 = New System.Windows.Forms.GroupBox()
        Me.LBL_305 = New System.Windows.Forms.Label()
        Me.TXT_305 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_1 = New System.Windows.Forms.Button()
        Me.LBL_306 = New System.Windows.Forms.Label()
        Me.TXT_306 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_1 = New System.Windows.Forms.Button()
        Me.LBL_307 = New System.Windows.Forms.Label()
        Me.TXT_307 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_1 = New System.Windows.Forms.Button()
        Me.LBL_308 = New System.Windows.Forms.Label()
        Me.TXT_308 = New System.Windows.Forms.TextBox()
        Me.LBL_309 = New System.Windows.Forms.Label()
        Me.TXT_309 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_1 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_1 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_1 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_1 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_1 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_1 = New System.Windows.Forms.GroupBox()
        Me.LBL_310 = New System.Windows.Forms.Label()
        Me.TXT_310 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_2 = New System.Windows.Forms.Button()
        Me.LBL_311 = New System.Windows.Forms.Label()
        Me.TXT_311 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_2 = New System.Windows.Forms.Button()
        Me.LBL_312 = New System.Windows.Forms.Label()
        Me.TXT_312 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_2 = New System.Windows.Forms.Button()
        Me.LBL_313 = New System.Windows.Forms.Label()
        Me.TXT_313 = New System.Windows.Forms.TextBox()
        Me.LBL_314 = New System.Windows.Forms.Label()
        Me.TXT_314 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_2 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_2 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_2 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_2 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_2 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_2 = New System.Windows.Forms.GroupBox()
        Me.LBL_315 = New System.Windows.Forms.Label()
        Me.TXT_315 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_3 = New System.Windows.Forms.Button()
        Me.LBL_316 = New System.Windows.Forms.Label()
        Me.TXT_316 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_3 = New System.Windows.Forms.Button()
        Me.LBL_317 = New System.Windows.Forms.Label()
        Me.TXT_317 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_3 = New System.Windows.Forms.Button()
        Me.LBL_318 = New System.Windows.Forms.Label()
        Me.TXT_318 = New System.Windows.Forms.TextBox()
        Me.LBL_319 = New System.Windows.Forms.Label()
        Me.TXT_319 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_3 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_3 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_3 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_3 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_3 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_3 = New System.Windows.Forms.GroupBox()
        Me.LBL_320 = New System.Windows.Forms.Label()
        Me.TXT_320 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_4 = New System.Windows.Forms.Button()
        Me.LBL_321 = New System.Windows.Forms.Label()
        Me.TXT_321 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_4 = New System.Windows.Forms.Button()
        Me.LBL_322 = New System.Windows.Forms.Label()
        Me.TXT_322 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_4 = New System.Windows.Forms.Button()
        Me.LBL_323 = New System.Windows.Forms.Label()
        Me.TXT_323 = New System.Windows.Forms.TextBox()
        Me.LBL_324 = New System.Windows.Forms.Label()
        Me.TXT_324 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_4 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_4 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_4 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_4 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_4 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_4 = New System.Windows.Forms.GroupBox()
        Me.LBL_325 = New System.Windows.Forms.Label()
        Me.TXT_325 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_5 = New System.Windows.Forms.Button()
        Me.LBL_326 = New System.Windows.Forms.Label()
        Me.TXT_326 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_5 = New System.Windows.Forms.Button()
        Me.LBL_327 = New System.Windows.Forms.Label()
        Me.TXT_327 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_5 = New System.Windows.Forms.Button()
        Me.LBL_328 = New System.Windows.Forms.Label()
        Me.TXT_328 = New System.Windows.Forms.TextBox()
        Me.LBL_329 = New System.Windows.Forms.Label()
        Me.TXT_329 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_5 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_5 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_5 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_5 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_5 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_5 = New System.Windows.Forms.GroupBox()
        Me.LBL_330 = New System.Windows.Forms.Label()
        Me.TXT_330 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_6 = New System.Windows.Forms.Button()
        Me.LBL_331 = New System.Windows.Forms.Label()
        Me.TXT_331 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_6 = New System.Windows.Forms.Button()
        Me.LBL_332 = New System.Windows.Forms.Label()
        Me.TXT_332 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_6 = New System.Windows.Forms.Button()
        Me.LBL_333 = New System.Windows.Forms.Label()
        Me.TXT_333 = New System.Windows.Forms.TextBox()
        Me.LBL_334 = New System.Windows.Forms.Label()
        Me.TXT_334 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_6 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_6 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_6 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_6 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_6 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_6 = New System.Windows.Forms.GroupBox()
        Me.LBL_335 = New System.Windows.Forms.Label()
        Me.TXT_335 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_7 = New System.Windows.Forms.Button()
        Me.LBL_336 = New System.Windows.Forms.Label()
        Me.TXT_336 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_7 = New System.Windows.Forms.Button()
        Me.LBL_337 = New System.Windows.Forms.Label()
        Me.TXT_337 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_7 = New System.Windows.Forms.Button()
        Me.LBL_338 = New System.Windows.Forms.Label()
        Me.TXT_338 = New System.Windows.Forms.TextBox()
        Me.LBL_339 = New System.Windows.Forms.Label()
        Me.TXT_339 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_7 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_7 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_7 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_7 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_7 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_7 = New System.Windows.Forms.GroupBox()
        Me.LBL_340 = New System.Windows.Forms.Label()
        Me.TXT_340 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_8 = New System.Windows.Forms.Button()
        Me.LBL_341 = New System.Windows.Forms.Label()
        Me.TXT_341 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_8 = New System.Windows.Forms.Button()
        Me.LBL_342 = New System.Windows.Forms.Label()
        Me.TXT_342 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_8 = New System.Windows.Forms.Button()
        Me.LBL_343 = New System.Windows.Forms.Label()
        Me.TXT_343 = New System.Windows.Forms.TextBox()
        Me.LBL_344 = New System.Windows.Forms.Label()
        Me.TXT_344 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_8 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_8 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_8 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_8 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_8 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_8 = New System.Windows.Forms.GroupBox()
        Me.LBL_345 = New System.Windows.Forms.Label()
        Me.TXT_345 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_9 = New System.Windows.Forms.Button()
        Me.LBL_346 = New System.Windows.Forms.Label()
        Me.TXT_346 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_9 = New System.Windows.Forms.Button()
        Me.LBL_347 = New System.Windows.Forms.Label()
        Me.TXT_347 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_9 = New System.Windows.Forms.Button()
        Me.LBL_348 = New System.Windows.Forms.Label()
        Me.TXT_348 = New System.Windows.Forms.TextBox()
        Me.LBL_349 = New System.Windows.Forms.Label()
        Me.TXT_349 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_9 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_9 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_9 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_9 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_9 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_9 = New System.Windows.Forms.GroupBox()
        Me.LBL_350 = New System.Windows.Forms.Label()
        Me.TXT_350 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_10 = New System.Windows.Forms.Button()
        Me.LBL_351 = New System.Windows.Forms.Label()
        Me.TXT_351 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_10 = New System.Windows.Forms.Button()
        Me.LBL_352 = New System.Windows.Forms.Label()
        Me.TXT_352 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_10 = New System.Windows.Forms.Button()
        Me.LBL_353 = New System.Windows.Forms.Label()
        Me.TXT_353 = New System.Windows.Forms.TextBox()
        Me.LBL_354 = New System.Windows.Forms.Label()
        Me.TXT_354 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_10 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_10 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_10 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_10 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_10 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_10 = New System.Windows.Forms.GroupBox()
        Me.LBL_355 = New System.Windows.Forms.Label()
        Me.TXT_355 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_11 = New System.Windows.Forms.Button()
        Me.LBL_356 = New System.Windows.Forms.Label()
        Me.TXT_356 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_11 = New System.Windows.Forms.Button()
        Me.LBL_357 = New System.Windows.Forms.Label()
        Me.TXT_357 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_11 = New System.Windows.Forms.Button()
        Me.LBL_358 = New System.Windows.Forms.Label()
        Me.TXT_358 = New System.Windows.Forms.TextBox()
        Me.LBL_359 = New System.Windows.Forms.Label()
        Me.TXT_359 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_11 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_11 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_11 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_11 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_11 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_11 = New System.Windows.Forms.GroupBox()
        Me.LBL_360 = New System.Windows.Forms.Label()
        Me.TXT_360 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_12 = New System.Windows.Forms.Button()
        Me.LBL_361 = New System.Windows.Forms.Label()
        Me.TXT_361 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_12 = New System.Windows.Forms.Button()
        Me.LBL_362 = New System.Windows.Forms.Label()
        Me.TXT_362 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_12 = New System.Windows.Forms.Button()
        Me.LBL_363 = New System.Windows.Forms.Label()
        Me.TXT_363 = New System.Windows.Forms.TextBox()
        Me.LBL_364 = New System.Windows.Forms.Label()
        Me.TXT_364 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_12 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_12 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_12 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_12 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_12 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_12 = New System.Windows.Forms.GroupBox()
        Me.LBL_365 = New System.Windows.Forms.Label()
        Me.TXT_365 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_13 = New System.Windows.Forms.Button()
        Me.LBL_366 = New System.Windows.Forms.Label()
        Me.TXT_366 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_13 = New System.Windows.Forms.Button()
        Me.LBL_367 = New System.Windows.Forms.Label()
        Me.TXT_367 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_13 = New System.Windows.Forms.Button()
        Me.LBL_368 = New System.Windows.Forms.Label()
        Me.TXT_368 = New System.Windows.Forms.TextBox()
        Me.LBL_369 = New System.Windows.Forms.Label()
        Me.TXT_369 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_13 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_13 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_13 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_13 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_13 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_13 = New System.Windows.Forms.GroupBox()
        Me.LBL_370 = New System.Windows.Forms.Label()
        Me.TXT_370 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_14 = New System.Windows.Forms.Button()
        Me.LBL_371 = New System.Windows.Forms.Label()
        Me.TXT_371 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_14 = New System.Windows.Forms.Button()
        Me.LBL_372 = New System.Windows.Forms.Label()
        Me.TXT_372 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_14 = New System.Windows.Forms.Button()
        Me.LBL_373 = New System.Windows.Forms.Label()
        Me.TXT_373 = New System.Windows.Forms.TextBox()
        Me.LBL_374 = New System.Windows.Forms.Label()
        Me.TXT_374 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_14 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_14 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_14 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_14 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_14 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_14 = New System.Windows.Forms.GroupBox()
        Me.LBL_375 = New System.Windows.Forms.Label()
        Me.TXT_375 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_15 = New System.Windows.Forms.Button()
        Me.LBL_376 = New System.Windows.Forms.Label()
        Me.TXT_376 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_15 = New System.Windows.Forms.Button()
        Me.LBL_377 = New System.Windows.Forms.Label()
        Me.TXT_377 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_15 = New System.Windows.Forms.Button()
        Me.LBL_378 = New System.Windows.Forms.Label()
        Me.TXT_378 = New System.Windows.Forms.TextBox()
        Me.LBL_379 = New System.Windows.Forms.Label()
        Me.TXT_379 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_15 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_15 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_15 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_15 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_15 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_15 = New System.Windows.Forms.GroupBox()
        Me.LBL_380 = New System.Windows.Forms.Label()
        Me.TXT_380 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_16 = New System.Windows.Forms.Button()
        Me.LBL_381 = New System.Windows.Forms.Label()
        Me.TXT_381 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_16 = New System.Windows.Forms.Button()
        Me.LBL_382 = New System.Windows.Forms.Label()
        Me.TXT_382 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_16 = New System.Windows.Forms.Button()
        Me.LBL_383 = New System.Windows.Forms.Label()
        Me.TXT_383 = New System.Windows.Forms.TextBox()
        Me.LBL_384 = New System.Windows.Forms.Label()
        Me.TXT_384 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_16 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_16 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_16 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_16 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_16 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_16 = New System.Windows.Forms.GroupBox()
        Me.LBL_385 = New System.Windows.Forms.Label()
        Me.TXT_385 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Maior_Calibra_17 = New System.Windows.Forms.Button()
        Me.LBL_386 = New System.Windows.Forms.Label()
        Me.TXT_386 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_Numero_Meio_Calibra_17 = New System.Windows.Forms.Button()
        Me.LBL_387 = New System.Windows.Forms.Label()
        Me.TXT_387 = New System.Windows.Forms.TextBox()
        Me.BTN_Copia_N_Menor_Calibra_17 = New System.Windows.Forms.Button()
        Me.LBL_388 = New System.Windows.Forms.Label()
        Me.TXT_388 = New System.Windows.Forms.TextBox()
        Me.LBL_389 = New System.Windows.Forms.Label()
        Me.TXT_389 = New System.Windows.Forms.TextBox()
        Me.LBL_Texto_Numero_Atual_Calibra_17 = New System.Windows.Forms.Label()
        Me.LBL_Numero_Atual_Calibra_17 = New System.Windows.Forms.Label()
        Me.LBL_Texto_Val_Atual_Calibra_17 = New System.Windows.Forms.Label()
        Me.LBL_Val_Atual_Calibra_17 = New System.Windows.Forms.Label()
        Me.LBL_Info_N_Maior_Calibra_17 = New System.Windows.Forms.Label()
        Me.GRBOX_Calibra_17 = New System.Windows.Forms.GroupBox()
        Me.LBL_390 = New System.Windows.Forms.Label()
        Me.TXT_390 = New System.Windows.Forms.TextBox()
        Me.LBL_391 = New System.Windows.Forms.Label()
        Me.TXT_391 = New System.Windows.Forms.TextBox()
        Me.LBL_392 = New System.Windows.Forms.Label()
        Me.TXT_392 = New System.Windows.Forms.TextBox()
        Me.LBL_393 = New System.Windows.Forms.Label()
        Me.TXT_393 = New System.Windows.Forms.TextBox()
        Me.LBL_394 = New System.Windows.Forms.Label()
        Me.TXT_394 = New System.Windows.Forms.TextBox()
        Me.LBL_395 = New System.Windows.Forms.Label()
        Me.TXT_395 = New System.Windows.Forms.TextBox()
        Me.LBL_396 = New System.Windows.Forms.Label()
        Me.TXT_396 = New System.Windows.Forms.TextBox()
        Me.LBL_397 = New System.Windows.Forms.Label()
        Me.TXT_397 = New System.Windows.Forms.TextBox()
        Me.LBL_398 = New System.Windows.Forms.Label()
        Me.TXT_398 = New System.Windows.Forms.TextBox()
        Me.LBL_399 = New System.Windows.Forms.Label()
        Me.TXT_399 = New System.Windows.Forms.TextBox()
        Me.LBL_400 = New System.Windows.Forms.Label()
        Me.TXT_400 = New System.Windows.Forms.TextBox()
        Me.TAB_1 = New System.Windows.Forms.TabPage()
        Me.TAB_2 = New System.Windows.Forms.TabPage()
        Me.TAB_3 = New System.Windows.Forms.TabPage()
        Me.TAB_4 = New System.Windows.Forms.TabPage()
        Me.TBCON_Calibracao = New System.Windows.Forms.TabControl()
        Me.MenuStrip1.SuspendLayout()
        Me.TBCON_Calibracao.SuspendLayout()
        Me.GRBOX_Calibra_0.SuspendLayout()
        Me.GRBOX_Calibra_1.SuspendLayout()
        Me.GRBOX_Calibra_2.SuspendLayout()
        Me.GRBOX_Calibra_3.SuspendLayout()
        Me.GRBOX_Calibra_4.SuspendLayout()
        Me.GRBOX_Calibra_5.SuspendLayout()
        Me.GRBOX_Calibra_6.SuspendLayout()
        Me.GRBOX_Calibra_7.SuspendLayout()
        Me.GRBOX_Calibra_8.SuspendLayout()
        Me.GRBOX_Calibra_9.SuspendLayout()
        Me.GRBOX_Calibra_10.SuspendLayout()
        Me.GRBOX_Calibra_11.SuspendLayout()
        Me.GRBOX_Calibra_12.SuspendLayout()
        Me.GRBOX_Calibra_13.SuspendLayout()
        Me.GRBOX_Calibra_14.SuspendLayout()
        Me.GRBOX_Calibra_15.SuspendLayout()
        Me.GRBOX_Calibra_16.SuspendLayout()
        Me.GRBOX_Calibra_17.SuspendLayout()
        Me.TAB_1.SuspendLayout()
        Me.TAB_2.SuspendLayout()
        Me.TAB_3.SuspendLayout()
        Me.TAB_4.SuspendLayout()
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
        Me.TIMER_IHM_Calibra.Interval = 500
        Me.LBL_300.Location = New System.Drawing.Point(6, 25)
        Me.LBL_300.Name = "LBL_300"
        Me.LBL_300.Size = New System.Drawing.Size(170, 20)
        Me.TXT_300.Location = New System.Drawing.Point(180, 22)
        Me.TXT_300.Name = "TXT_300"
        Me.TXT_300.Size = New System.Drawing.Size(70, 20)
        Me.TXT_300.TabIndex = 300
        Me.BTN_Copia_N_Maior_Calibra_0.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_0.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_0.Name = "BTN_Copia_N_Maior_Calibra_0"
        Me.BTN_Copia_N_Maior_Calibra_0.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_0.TabIndex = 500
        Me.BTN_Copia_N_Maior_Calibra_0.Text = "Copia"
        Me.LBL_301.Location = New System.Drawing.Point(6, 53)
        Me.LBL_301.Name = "LBL_301"
        Me.LBL_301.Size = New System.Drawing.Size(170, 20)
        Me.TXT_301.Location = New System.Drawing.Point(180, 50)
        Me.TXT_301.Name = "TXT_301"
        Me.TXT_301.Size = New System.Drawing.Size(70, 20)
        Me.TXT_301.TabIndex = 301
        Me.BTN_Copia_Numero_Meio_Calibra_0.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_0.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_0.Name = "BTN_Copia_Numero_Meio_Calibra_0"
        Me.BTN_Copia_Numero_Meio_Calibra_0.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_0.TabIndex = 501
        Me.BTN_Copia_Numero_Meio_Calibra_0.Text = "Copia"
        Me.LBL_302.Location = New System.Drawing.Point(6, 81)
        Me.LBL_302.Name = "LBL_302"
        Me.LBL_302.Size = New System.Drawing.Size(170, 20)
        Me.TXT_302.Location = New System.Drawing.Point(180, 78)
        Me.TXT_302.Name = "TXT_302"
        Me.TXT_302.Size = New System.Drawing.Size(70, 20)
        Me.TXT_302.TabIndex = 302
        Me.BTN_Copia_N_Menor_Calibra_0.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_0.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_0.Name = "BTN_Copia_N_Menor_Calibra_0"
        Me.BTN_Copia_N_Menor_Calibra_0.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_0.TabIndex = 502
        Me.BTN_Copia_N_Menor_Calibra_0.Text = "Copia"
        Me.LBL_303.Location = New System.Drawing.Point(6, 109)
        Me.LBL_303.Name = "LBL_303"
        Me.LBL_303.Size = New System.Drawing.Size(170, 20)
        Me.TXT_303.Location = New System.Drawing.Point(180, 106)
        Me.TXT_303.Name = "TXT_303"
        Me.TXT_303.Size = New System.Drawing.Size(70, 20)
        Me.TXT_303.TabIndex = 303
        Me.LBL_304.Location = New System.Drawing.Point(6, 137)
        Me.LBL_304.Name = "LBL_304"
        Me.LBL_304.Size = New System.Drawing.Size(170, 20)
        Me.TXT_304.Location = New System.Drawing.Point(180, 134)
        Me.TXT_304.Name = "TXT_304"
        Me.TXT_304.Size = New System.Drawing.Size(70, 20)
        Me.TXT_304.TabIndex = 304
        Me.LBL_Texto_Numero_Atual_Calibra_0.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_0.Name = "LBL_Texto_Numero_Atual_Calibra_0"
        Me.LBL_Texto_Numero_Atual_Calibra_0.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_0.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_0.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_0.Name = "LBL_Numero_Atual_Calibra_0"
        Me.LBL_Numero_Atual_Calibra_0.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_0.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_0.Name = "LBL_Texto_Val_Atual_Calibra_0"
        Me.LBL_Texto_Val_Atual_Calibra_0.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_0.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_0.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_0.Name = "LBL_Val_Atual_Calibra_0"
        Me.LBL_Val_Atual_Calibra_0.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_0.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_0.Name = "LBL_Info_N_Maior_Calibra_0"
        Me.LBL_Info_N_Maior_Calibra_0.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_0.Controls.Add(Me.LBL_300)
        Me.GRBOX_Calibra_0.Controls.Add(Me.TXT_300)
        Me.GRBOX_Calibra_0.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_0)
        Me.GRBOX_Calibra_0.Controls.Add(Me.LBL_301)
        Me.GRBOX_Calibra_0.Controls.Add(Me.TXT_301)
        Me.GRBOX_Calibra_0.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_0)
        Me.GRBOX_Calibra_0.Controls.Add(Me.LBL_302)
        Me.GRBOX_Calibra_0.Controls.Add(Me.TXT_302)
        Me.GRBOX_Calibra_0.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_0)
        Me.GRBOX_Calibra_0.Controls.Add(Me.LBL_303)
        Me.GRBOX_Calibra_0.Controls.Add(Me.TXT_303)
        Me.GRBOX_Calibra_0.Controls.Add(Me.LBL_304)
        Me.GRBOX_Calibra_0.Controls.Add(Me.TXT_304)
        Me.GRBOX_Calibra_0.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_0)
        Me.GRBOX_Calibra_0.Controls.Add(Me.LBL_Numero_Atual_Calibra_0)
        Me.GRBOX_Calibra_0.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_0)
        Me.GRBOX_Calibra_0.Controls.Add(Me.LBL_Val_Atual_Calibra_0)
        Me.GRBOX_Calibra_0.Controls.Add(Me.LBL_Info_N_Maior_Calibra_0)
        Me.GRBOX_Calibra_0.Location = New System.Drawing.Point(6, 6)
        Me.GRBOX_Calibra_0.Name = "GRBOX_Calibra_0"
        Me.GRBOX_Calibra_0.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_0.TabIndex = 0
        Me.GRBOX_Calibra_0.TabStop = False
        Me.LBL_305.Location = New System.Drawing.Point(6, 25)
        Me.LBL_305.Name = "LBL_305"
        Me.LBL_305.Size = New System.Drawing.Size(170, 20)
        Me.TXT_305.Location = New System.Drawing.Point(180, 22)
        Me.TXT_305.Name = "TXT_305"
        Me.TXT_305.Size = New System.Drawing.Size(70, 20)
        Me.TXT_305.TabIndex = 305
        Me.BTN_Copia_N_Maior_Calibra_1.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_1.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_1.Name = "BTN_Copia_N_Maior_Calibra_1"
        Me.BTN_Copia_N_Maior_Calibra_1.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_1.TabIndex = 503
        Me.BTN_Copia_N_Maior_Calibra_1.Text = "Copia"
        Me.LBL_306.Location = New System.Drawing.Point(6, 53)
        Me.LBL_306.Name = "LBL_306"
        Me.LBL_306.Size = New System.Drawing.Size(170, 20)
        Me.TXT_306.Location = New System.Drawing.Point(180, 50)
        Me.TXT_306.Name = "TXT_306"
        Me.TXT_306.Size = New System.Drawing.Size(70, 20)
        Me.TXT_306.TabIndex = 306
        Me.BTN_Copia_Numero_Meio_Calibra_1.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_1.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_1.Name = "BTN_Copia_Numero_Meio_Calibra_1"
        Me.BTN_Copia_Numero_Meio_Calibra_1.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_1.TabIndex = 504
        Me.BTN_Copia_Numero_Meio_Calibra_1.Text = "Copia"
        Me.LBL_307.Location = New System.Drawing.Point(6, 81)
        Me.LBL_307.Name = "LBL_307"
        Me.LBL_307.Size = New System.Drawing.Size(170, 20)
        Me.TXT_307.Location = New System.Drawing.Point(180, 78)
        Me.TXT_307.Name = "TXT_307"
        Me.TXT_307.Size = New System.Drawing.Size(70, 20)
        Me.TXT_307.TabIndex = 307
        Me.BTN_Copia_N_Menor_Calibra_1.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_1.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_1.Name = "BTN_Copia_N_Menor_Calibra_1"
        Me.BTN_Copia_N_Menor_Calibra_1.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_1.TabIndex = 505
        Me.BTN_Copia_N_Menor_Calibra_1.Text = "Copia"
        Me.LBL_308.Location = New System.Drawing.Point(6, 109)
        Me.LBL_308.Name = "LBL_308"
        Me.LBL_308.Size = New System.Drawing.Size(170, 20)
        Me.TXT_308.Location = New System.Drawing.Point(180, 106)
        Me.TXT_308.Name = "TXT_308"
        Me.TXT_308.Size = New System.Drawing.Size(70, 20)
        Me.TXT_308.TabIndex = 308
        Me.LBL_309.Location = New System.Drawing.Point(6, 137)
        Me.LBL_309.Name = "LBL_309"
        Me.LBL_309.Size = New System.Drawing.Size(170, 20)
        Me.TXT_309.Location = New System.Drawing.Point(180, 134)
        Me.TXT_309.Name = "TXT_309"
        Me.TXT_309.Size = New System.Drawing.Size(70, 20)
        Me.TXT_309.TabIndex = 309
        Me.LBL_Texto_Numero_Atual_Calibra_1.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_1.Name = "LBL_Texto_Numero_Atual_Calibra_1"
        Me.LBL_Texto_Numero_Atual_Calibra_1.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_1.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_1.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_1.Name = "LBL_Numero_Atual_Calibra_1"
        Me.LBL_Numero_Atual_Calibra_1.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_1.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_1.Name = "LBL_Texto_Val_Atual_Calibra_1"
        Me.LBL_Texto_Val_Atual_Calibra_1.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_1.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_1.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_1.Name = "LBL_Val_Atual_Calibra_1"
        Me.LBL_Val_Atual_Calibra_1.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_1.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_1.Name = "LBL_Info_N_Maior_Calibra_1"
        Me.LBL_Info_N_Maior_Calibra_1.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_1.Controls.Add(Me.LBL_305)
        Me.GRBOX_Calibra_1.Controls.Add(Me.TXT_305)
        Me.GRBOX_Calibra_1.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_1)
        Me.GRBOX_Calibra_1.Controls.Add(Me.LBL_306)
        Me.GRBOX_Calibra_1.Controls.Add(Me.TXT_306)
        Me.GRBOX_Calibra_1.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_1)
        Me.GRBOX_Calibra_1.Controls.Add(Me.LBL_307)
        Me.GRBOX_Calibra_1.Controls.Add(Me.TXT_307)
        Me.GRBOX_Calibra_1.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_1)
        Me.GRBOX_Calibra_1.Controls.Add(Me.LBL_308)
        Me.GRBOX_Calibra_1.Controls.Add(Me.TXT_308)
        Me.GRBOX_Calibra_1.Controls.Add(Me.LBL_309)
        Me.GRBOX_Calibra_1.Controls.Add(Me.TXT_309)
        Me.GRBOX_Calibra_1.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_1)
        Me.GRBOX_Calibra_1.Controls.Add(Me.LBL_Numero_Atual_Calibra_1)
        Me.GRBOX_Calibra_1.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_1)
        Me.GRBOX_Calibra_1.Controls.Add(Me.LBL_Val_Atual_Calibra_1)
        Me.GRBOX_Calibra_1.Controls.Add(Me.LBL_Info_N_Maior_Calibra_1)
        Me.GRBOX_Calibra_1.Location = New System.Drawing.Point(332, 6)
        Me.GRBOX_Calibra_1.Name = "GRBOX_Calibra_1"
        Me.GRBOX_Calibra_1.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_1.TabIndex = 1
        Me.GRBOX_Calibra_1.TabStop = False
        Me.LBL_310.Location = New System.Drawing.Point(6, 25)
        Me.LBL_310.Name = "LBL_310"
        Me.LBL_310.Size = New System.Drawing.Size(170, 20)
        Me.TXT_310.Location = New System.Drawing.Point(180, 22)
        Me.TXT_310.Name = "TXT_310"
        Me.TXT_310.Size = New System.Drawing.Size(70, 20)
        Me.TXT_310.TabIndex = 310
        Me.BTN_Copia_N_Maior_Calibra_2.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_2.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_2.Name = "BTN_Copia_N_Maior_Calibra_2"
        Me.BTN_Copia_N_Maior_Calibra_2.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_2.TabIndex = 506
        Me.BTN_Copia_N_Maior_Calibra_2.Text = "Copia"
        Me.LBL_311.Location = New System.Drawing.Point(6, 53)
        Me.LBL_311.Name = "LBL_311"
        Me.LBL_311.Size = New System.Drawing.Size(170, 20)
        Me.TXT_311.Location = New System.Drawing.Point(180, 50)
        Me.TXT_311.Name = "TXT_311"
        Me.TXT_311.Size = New System.Drawing.Size(70, 20)
        Me.TXT_311.TabIndex = 311
        Me.BTN_Copia_Numero_Meio_Calibra_2.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_2.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_2.Name = "BTN_Copia_Numero_Meio_Calibra_2"
        Me.BTN_Copia_Numero_Meio_Calibra_2.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_2.TabIndex = 507
        Me.BTN_Copia_Numero_Meio_Calibra_2.Text = "Copia"
        Me.LBL_312.Location = New System.Drawing.Point(6, 81)
        Me.LBL_312.Name = "LBL_312"
        Me.LBL_312.Size = New System.Drawing.Size(170, 20)
        Me.TXT_312.Location = New System.Drawing.Point(180, 78)
        Me.TXT_312.Name = "TXT_312"
        Me.TXT_312.Size = New System.Drawing.Size(70, 20)
        Me.TXT_312.TabIndex = 312
        Me.BTN_Copia_N_Menor_Calibra_2.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_2.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_2.Name = "BTN_Copia_N_Menor_Calibra_2"
        Me.BTN_Copia_N_Menor_Calibra_2.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_2.TabIndex = 508
        Me.BTN_Copia_N_Menor_Calibra_2.Text = "Copia"
        Me.LBL_313.Location = New System.Drawing.Point(6, 109)
        Me.LBL_313.Name = "LBL_313"
        Me.LBL_313.Size = New System.Drawing.Size(170, 20)
        Me.TXT_313.Location = New System.Drawing.Point(180, 106)
        Me.TXT_313.Name = "TXT_313"
        Me.TXT_313.Size = New System.Drawing.Size(70, 20)
        Me.TXT_313.TabIndex = 313
        Me.LBL_314.Location = New System.Drawing.Point(6, 137)
        Me.LBL_314.Name = "LBL_314"
        Me.LBL_314.Size = New System.Drawing.Size(170, 20)
        Me.TXT_314.Location = New System.Drawing.Point(180, 134)
        Me.TXT_314.Name = "TXT_314"
        Me.TXT_314.Size = New System.Drawing.Size(70, 20)
        Me.TXT_314.TabIndex = 314
        Me.LBL_Texto_Numero_Atual_Calibra_2.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_2.Name = "LBL_Texto_Numero_Atual_Calibra_2"
        Me.LBL_Texto_Numero_Atual_Calibra_2.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_2.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_2.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_2.Name = "LBL_Numero_Atual_Calibra_2"
        Me.LBL_Numero_Atual_Calibra_2.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_2.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_2.Name = "LBL_Texto_Val_Atual_Calibra_2"
        Me.LBL_Texto_Val_Atual_Calibra_2.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_2.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_2.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_2.Name = "LBL_Val_Atual_Calibra_2"
        Me.LBL_Val_Atual_Calibra_2.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_2.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_2.Name = "LBL_Info_N_Maior_Calibra_2"
        Me.LBL_Info_N_Maior_Calibra_2.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_2.Controls.Add(Me.LBL_310)
        Me.GRBOX_Calibra_2.Controls.Add(Me.TXT_310)
        Me.GRBOX_Calibra_2.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_2)
        Me.GRBOX_Calibra_2.Controls.Add(Me.LBL_311)
        Me.GRBOX_Calibra_2.Controls.Add(Me.TXT_311)
        Me.GRBOX_Calibra_2.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_2)
        Me.GRBOX_Calibra_2.Controls.Add(Me.LBL_312)
        Me.GRBOX_Calibra_2.Controls.Add(Me.TXT_312)
        Me.GRBOX_Calibra_2.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_2)
        Me.GRBOX_Calibra_2.Controls.Add(Me.LBL_313)
        Me.GRBOX_Calibra_2.Controls.Add(Me.TXT_313)
        Me.GRBOX_Calibra_2.Controls.Add(Me.LBL_314)
        Me.GRBOX_Calibra_2.Controls.Add(Me.TXT_314)
        Me.GRBOX_Calibra_2.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_2)
        Me.GRBOX_Calibra_2.Controls.Add(Me.LBL_Numero_Atual_Calibra_2)
        Me.GRBOX_Calibra_2.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_2)
        Me.GRBOX_Calibra_2.Controls.Add(Me.LBL_Val_Atual_Calibra_2)
        Me.GRBOX_Calibra_2.Controls.Add(Me.LBL_Info_N_Maior_Calibra_2)
        Me.GRBOX_Calibra_2.Location = New System.Drawing.Point(658, 6)
        Me.GRBOX_Calibra_2.Name = "GRBOX_Calibra_2"
        Me.GRBOX_Calibra_2.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_2.TabIndex = 2
        Me.GRBOX_Calibra_2.TabStop = False
        Me.LBL_315.Location = New System.Drawing.Point(6, 25)
        Me.LBL_315.Name = "LBL_315"
        Me.LBL_315.Size = New System.Drawing.Size(170, 20)
        Me.TXT_315.Location = New System.Drawing.Point(180, 22)
        Me.TXT_315.Name = "TXT_315"
        Me.TXT_315.Size = New System.Drawing.Size(70, 20)
        Me.TXT_315.TabIndex = 315
        Me.BTN_Copia_N_Maior_Calibra_3.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_3.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_3.Name = "BTN_Copia_N_Maior_Calibra_3"
        Me.BTN_Copia_N_Maior_Calibra_3.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_3.TabIndex = 509
        Me.BTN_Copia_N_Maior_Calibra_3.Text = "Copia"
        Me.LBL_316.Location = New System.Drawing.Point(6, 53)
        Me.LBL_316.Name = "LBL_316"
        Me.LBL_316.Size = New System.Drawing.Size(170, 20)
        Me.TXT_316.Location = New System.Drawing.Point(180, 50)
        Me.TXT_316.Name = "TXT_316"
        Me.TXT_316.Size = New System.Drawing.Size(70, 20)
        Me.TXT_316.TabIndex = 316
        Me.BTN_Copia_Numero_Meio_Calibra_3.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_3.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_3.Name = "BTN_Copia_Numero_Meio_Calibra_3"
        Me.BTN_Copia_Numero_Meio_Calibra_3.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_3.TabIndex = 510
        Me.BTN_Copia_Numero_Meio_Calibra_3.Text = "Copia"
        Me.LBL_317.Location = New System.Drawing.Point(6, 81)
        Me.LBL_317.Name = "LBL_317"
        Me.LBL_317.Size = New System.Drawing.Size(170, 20)
        Me.TXT_317.Location = New System.Drawing.Point(180, 78)
        Me.TXT_317.Name = "TXT_317"
        Me.TXT_317.Size = New System.Drawing.Size(70, 20)
        Me.TXT_317.TabIndex = 317
        Me.BTN_Copia_N_Menor_Calibra_3.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_3.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_3.Name = "BTN_Copia_N_Menor_Calibra_3"
        Me.BTN_Copia_N_Menor_Calibra_3.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_3.TabIndex = 511
        Me.BTN_Copia_N_Menor_Calibra_3.Text = "Copia"
        Me.LBL_318.Location = New System.Drawing.Point(6, 109)
        Me.LBL_318.Name = "LBL_318"
        Me.LBL_318.Size = New System.Drawing.Size(170, 20)
        Me.TXT_318.Location = New System.Drawing.Point(180, 106)
        Me.TXT_318.Name = "TXT_318"
        Me.TXT_318.Size = New System.Drawing.Size(70, 20)
        Me.TXT_318.TabIndex = 318
        Me.LBL_319.Location = New System.Drawing.Point(6, 137)
        Me.LBL_319.Name = "LBL_319"
        Me.LBL_319.Size = New System.Drawing.Size(170, 20)
        Me.TXT_319.Location = New System.Drawing.Point(180, 134)
        Me.TXT_319.Name = "TXT_319"
        Me.TXT_319.Size = New System.Drawing.Size(70, 20)
        Me.TXT_319.TabIndex = 319
        Me.LBL_Texto_Numero_Atual_Calibra_3.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_3.Name = "LBL_Texto_Numero_Atual_Calibra_3"
        Me.LBL_Texto_Numero_Atual_Calibra_3.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_3.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_3.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_3.Name = "LBL_Numero_Atual_Calibra_3"
        Me.LBL_Numero_Atual_Calibra_3.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_3.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_3.Name = "LBL_Texto_Val_Atual_Calibra_3"
        Me.LBL_Texto_Val_Atual_Calibra_3.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_3.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_3.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_3.Name = "LBL_Val_Atual_Calibra_3"
        Me.LBL_Val_Atual_Calibra_3.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_3.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_3.Name = "LBL_Info_N_Maior_Calibra_3"
        Me.LBL_Info_N_Maior_Calibra_3.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_3.Controls.Add(Me.LBL_315)
        Me.GRBOX_Calibra_3.Controls.Add(Me.TXT_315)
        Me.GRBOX_Calibra_3.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_3)
        Me.GRBOX_Calibra_3.Controls.Add(Me.LBL_316)
        Me.GRBOX_Calibra_3.Controls.Add(Me.TXT_316)
        Me.GRBOX_Calibra_3.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_3)
        Me.GRBOX_Calibra_3.Controls.Add(Me.LBL_317)
        Me.GRBOX_Calibra_3.Controls.Add(Me.TXT_317)
        Me.GRBOX_Calibra_3.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_3)
        Me.GRBOX_Calibra_3.Controls.Add(Me.LBL_318)
        Me.GRBOX_Calibra_3.Controls.Add(Me.TXT_318)
        Me.GRBOX_Calibra_3.Controls.Add(Me.LBL_319)
        Me.GRBOX_Calibra_3.Controls.Add(Me.TXT_319)
        Me.GRBOX_Calibra_3.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_3)
        Me.GRBOX_Calibra_3.Controls.Add(Me.LBL_Numero_Atual_Calibra_3)
        Me.GRBOX_Calibra_3.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_3)
        Me.GRBOX_Calibra_3.Controls.Add(Me.LBL_Val_Atual_Calibra_3)
        Me.GRBOX_Calibra_3.Controls.Add(Me.LBL_Info_N_Maior_Calibra_3)
        Me.GRBOX_Calibra_3.Location = New System.Drawing.Point(6, 304)
        Me.GRBOX_Calibra_3.Name = "GRBOX_Calibra_3"
        Me.GRBOX_Calibra_3.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_3.TabIndex = 3
        Me.GRBOX_Calibra_3.TabStop = False
        Me.LBL_320.Location = New System.Drawing.Point(6, 25)
        Me.LBL_320.Name = "LBL_320"
        Me.LBL_320.Size = New System.Drawing.Size(170, 20)
        Me.TXT_320.Location = New System.Drawing.Point(180, 22)
        Me.TXT_320.Name = "TXT_320"
        Me.TXT_320.Size = New System.Drawing.Size(70, 20)
        Me.TXT_320.TabIndex = 320
        Me.BTN_Copia_N_Maior_Calibra_4.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_4.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_4.Name = "BTN_Copia_N_Maior_Calibra_4"
        Me.BTN_Copia_N_Maior_Calibra_4.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_4.TabIndex = 512
        Me.BTN_Copia_N_Maior_Calibra_4.Text = "Copia"
        Me.LBL_321.Location = New System.Drawing.Point(6, 53)
        Me.LBL_321.Name = "LBL_321"
        Me.LBL_321.Size = New System.Drawing.Size(170, 20)
        Me.TXT_321.Location = New System.Drawing.Point(180, 50)
        Me.TXT_321.Name = "TXT_321"
        Me.TXT_321.Size = New System.Drawing.Size(70, 20)
        Me.TXT_321.TabIndex = 321
        Me.BTN_Copia_Numero_Meio_Calibra_4.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_4.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_4.Name = "BTN_Copia_Numero_Meio_Calibra_4"
        Me.BTN_Copia_Numero_Meio_Calibra_4.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_4.TabIndex = 513
        Me.BTN_Copia_Numero_Meio_Calibra_4.Text = "Copia"
        Me.LBL_322.Location = New System.Drawing.Point(6, 81)
        Me.LBL_322.Name = "LBL_322"
        Me.LBL_322.Size = New System.Drawing.Size(170, 20)
        Me.TXT_322.Location = New System.Drawing.Point(180, 78)
        Me.TXT_322.Name = "TXT_322"
        Me.TXT_322.Size = New System.Drawing.Size(70, 20)
        Me.TXT_322.TabIndex = 322
        Me.BTN_Copia_N_Menor_Calibra_4.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_4.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_4.Name = "BTN_Copia_N_Menor_Calibra_4"
        Me.BTN_Copia_N_Menor_Calibra_4.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_4.TabIndex = 514
        Me.BTN_Copia_N_Menor_Calibra_4.Text = "Copia"
        Me.LBL_323.Location = New System.Drawing.Point(6, 109)
        Me.LBL_323.Name = "LBL_323"
        Me.LBL_323.Size = New System.Drawing.Size(170, 20)
        Me.TXT_323.Location = New System.Drawing.Point(180, 106)
        Me.TXT_323.Name = "TXT_323"
        Me.TXT_323.Size = New System.Drawing.Size(70, 20)
        Me.TXT_323.TabIndex = 323
        Me.LBL_324.Location = New System.Drawing.Point(6, 137)
        Me.LBL_324.Name = "LBL_324"
        Me.LBL_324.Size = New System.Drawing.Size(170, 20)
        Me.TXT_324.Location = New System.Drawing.Point(180, 134)
        Me.TXT_324.Name = "TXT_324"
        Me.TXT_324.Size = New System.Drawing.Size(70, 20)
        Me.TXT_324.TabIndex = 324
        Me.LBL_Texto_Numero_Atual_Calibra_4.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_4.Name = "LBL_Texto_Numero_Atual_Calibra_4"
        Me.LBL_Texto_Numero_Atual_Calibra_4.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_4.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_4.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_4.Name = "LBL_Numero_Atual_Calibra_4"
        Me.LBL_Numero_Atual_Calibra_4.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_4.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_4.Name = "LBL_Texto_Val_Atual_Calibra_4"
        Me.LBL_Texto_Val_Atual_Calibra_4.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_4.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_4.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_4.Name = "LBL_Val_Atual_Calibra_4"
        Me.LBL_Val_Atual_Calibra_4.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_4.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_4.Name = "LBL_Info_N_Maior_Calibra_4"
        Me.LBL_Info_N_Maior_Calibra_4.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_4.Controls.Add(Me.LBL_320)
        Me.GRBOX_Calibra_4.Controls.Add(Me.TXT_320)
        Me.GRBOX_Calibra_4.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_4)
        Me.GRBOX_Calibra_4.Controls.Add(Me.LBL_321)
        Me.GRBOX_Calibra_4.Controls.Add(Me.TXT_321)
        Me.GRBOX_Calibra_4.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_4)
        Me.GRBOX_Calibra_4.Controls.Add(Me.LBL_322)
        Me.GRBOX_Calibra_4.Controls.Add(Me.TXT_322)
        Me.GRBOX_Calibra_4.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_4)
        Me.GRBOX_Calibra_4.Controls.Add(Me.LBL_323)
        Me.GRBOX_Calibra_4.Controls.Add(Me.TXT_323)
        Me.GRBOX_Calibra_4.Controls.Add(Me.LBL_324)
        Me.GRBOX_Calibra_4.Controls.Add(Me.TXT_324)
        Me.GRBOX_Calibra_4.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_4)
        Me.GRBOX_Calibra_4.Controls.Add(Me.LBL_Numero_Atual_Calibra_4)
        Me.GRBOX_Calibra_4.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_4)
        Me.GRBOX_Calibra_4.Controls.Add(Me.LBL_Val_Atual_Calibra_4)
        Me.GRBOX_Calibra_4.Controls.Add(Me.LBL_Info_N_Maior_Calibra_4)
        Me.GRBOX_Calibra_4.Location = New System.Drawing.Point(332, 304)
        Me.GRBOX_Calibra_4.Name = "GRBOX_Calibra_4"
        Me.GRBOX_Calibra_4.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_4.TabIndex = 4
        Me.GRBOX_Calibra_4.TabStop = False
        Me.LBL_325.Location = New System.Drawing.Point(6, 25)
        Me.LBL_325.Name = "LBL_325"
        Me.LBL_325.Size = New System.Drawing.Size(170, 20)
        Me.TXT_325.Location = New System.Drawing.Point(180, 22)
        Me.TXT_325.Name = "TXT_325"
        Me.TXT_325.Size = New System.Drawing.Size(70, 20)
        Me.TXT_325.TabIndex = 325
        Me.BTN_Copia_N_Maior_Calibra_5.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_5.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_5.Name = "BTN_Copia_N_Maior_Calibra_5"
        Me.BTN_Copia_N_Maior_Calibra_5.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_5.TabIndex = 515
        Me.BTN_Copia_N_Maior_Calibra_5.Text = "Copia"
        Me.LBL_326.Location = New System.Drawing.Point(6, 53)
        Me.LBL_326.Name = "LBL_326"
        Me.LBL_326.Size = New System.Drawing.Size(170, 20)
        Me.TXT_326.Location = New System.Drawing.Point(180, 50)
        Me.TXT_326.Name = "TXT_326"
        Me.TXT_326.Size = New System.Drawing.Size(70, 20)
        Me.TXT_326.TabIndex = 326
        Me.BTN_Copia_Numero_Meio_Calibra_5.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_5.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_5.Name = "BTN_Copia_Numero_Meio_Calibra_5"
        Me.BTN_Copia_Numero_Meio_Calibra_5.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_5.TabIndex = 516
        Me.BTN_Copia_Numero_Meio_Calibra_5.Text = "Copia"
        Me.LBL_327.Location = New System.Drawing.Point(6, 81)
        Me.LBL_327.Name = "LBL_327"
        Me.LBL_327.Size = New System.Drawing.Size(170, 20)
        Me.TXT_327.Location = New System.Drawing.Point(180, 78)
        Me.TXT_327.Name = "TXT_327"
        Me.TXT_327.Size = New System.Drawing.Size(70, 20)
        Me.TXT_327.TabIndex = 327
        Me.BTN_Copia_N_Menor_Calibra_5.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_5.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_5.Name = "BTN_Copia_N_Menor_Calibra_5"
        Me.BTN_Copia_N_Menor_Calibra_5.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_5.TabIndex = 517
        Me.BTN_Copia_N_Menor_Calibra_5.Text = "Copia"
        Me.LBL_328.Location = New System.Drawing.Point(6, 109)
        Me.LBL_328.Name = "LBL_328"
        Me.LBL_328.Size = New System.Drawing.Size(170, 20)
        Me.TXT_328.Location = New System.Drawing.Point(180, 106)
        Me.TXT_328.Name = "TXT_328"
        Me.TXT_328.Size = New System.Drawing.Size(70, 20)
        Me.TXT_328.TabIndex = 328
        Me.LBL_329.Location = New System.Drawing.Point(6, 137)
        Me.LBL_329.Name = "LBL_329"
        Me.LBL_329.Size = New System.Drawing.Size(170, 20)
        Me.TXT_329.Location = New System.Drawing.Point(180, 134)
        Me.TXT_329.Name = "TXT_329"
        Me.TXT_329.Size = New System.Drawing.Size(70, 20)
        Me.TXT_329.TabIndex = 329
        Me.LBL_Texto_Numero_Atual_Calibra_5.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_5.Name = "LBL_Texto_Numero_Atual_Calibra_5"
        Me.LBL_Texto_Numero_Atual_Calibra_5.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_5.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_5.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_5.Name = "LBL_Numero_Atual_Calibra_5"
        Me.LBL_Numero_Atual_Calibra_5.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_5.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_5.Name = "LBL_Texto_Val_Atual_Calibra_5"
        Me.LBL_Texto_Val_Atual_Calibra_5.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_5.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_5.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_5.Name = "LBL_Val_Atual_Calibra_5"
        Me.LBL_Val_Atual_Calibra_5.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_5.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_5.Name = "LBL_Info_N_Maior_Calibra_5"
        Me.LBL_Info_N_Maior_Calibra_5.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_5.Controls.Add(Me.LBL_325)
        Me.GRBOX_Calibra_5.Controls.Add(Me.TXT_325)
        Me.GRBOX_Calibra_5.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_5)
        Me.GRBOX_Calibra_5.Controls.Add(Me.LBL_326)
        Me.GRBOX_Calibra_5.Controls.Add(Me.TXT_326)
        Me.GRBOX_Calibra_5.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_5)
        Me.GRBOX_Calibra_5.Controls.Add(Me.LBL_327)
        Me.GRBOX_Calibra_5.Controls.Add(Me.TXT_327)
        Me.GRBOX_Calibra_5.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_5)
        Me.GRBOX_Calibra_5.Controls.Add(Me.LBL_328)
        Me.GRBOX_Calibra_5.Controls.Add(Me.TXT_328)
        Me.GRBOX_Calibra_5.Controls.Add(Me.LBL_329)
        Me.GRBOX_Calibra_5.Controls.Add(Me.TXT_329)
        Me.GRBOX_Calibra_5.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_5)
        Me.GRBOX_Calibra_5.Controls.Add(Me.LBL_Numero_Atual_Calibra_5)
        Me.GRBOX_Calibra_5.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_5)
        Me.GRBOX_Calibra_5.Controls.Add(Me.LBL_Val_Atual_Calibra_5)
        Me.GRBOX_Calibra_5.Controls.Add(Me.LBL_Info_N_Maior_Calibra_5)
        Me.GRBOX_Calibra_5.Location = New System.Drawing.Point(658, 304)
        Me.GRBOX_Calibra_5.Name = "GRBOX_Calibra_5"
        Me.GRBOX_Calibra_5.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_5.TabIndex = 5
        Me.GRBOX_Calibra_5.TabStop = False
        Me.LBL_330.Location = New System.Drawing.Point(6, 25)
        Me.LBL_330.Name = "LBL_330"
        Me.LBL_330.Size = New System.Drawing.Size(170, 20)
        Me.TXT_330.Location = New System.Drawing.Point(180, 22)
        Me.TXT_330.Name = "TXT_330"
        Me.TXT_330.Size = New System.Drawing.Size(70, 20)
        Me.TXT_330.TabIndex = 330
        Me.BTN_Copia_N_Maior_Calibra_6.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_6.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_6.Name = "BTN_Copia_N_Maior_Calibra_6"
        Me.BTN_Copia_N_Maior_Calibra_6.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_6.TabIndex = 518
        Me.BTN_Copia_N_Maior_Calibra_6.Text = "Copia"
        Me.LBL_331.Location = New System.Drawing.Point(6, 53)
        Me.LBL_331.Name = "LBL_331"
        Me.LBL_331.Size = New System.Drawing.Size(170, 20)
        Me.TXT_331.Location = New System.Drawing.Point(180, 50)
        Me.TXT_331.Name = "TXT_331"
        Me.TXT_331.Size = New System.Drawing.Size(70, 20)
        Me.TXT_331.TabIndex = 331
        Me.BTN_Copia_Numero_Meio_Calibra_6.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_6.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_6.Name = "BTN_Copia_Numero_Meio_Calibra_6"
        Me.BTN_Copia_Numero_Meio_Calibra_6.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_6.TabIndex = 519
        Me.BTN_Copia_Numero_Meio_Calibra_6.Text = "Copia"
        Me.LBL_332.Location = New System.Drawing.Point(6, 81)
        Me.LBL_332.Name = "LBL_332"
        Me.LBL_332.Size = New System.Drawing.Size(170, 20)
        Me.TXT_332.Location = New System.Drawing.Point(180, 78)
        Me.TXT_332.Name = "TXT_332"
        Me.TXT_332.Size = New System.Drawing.Size(70, 20)
        Me.TXT_332.TabIndex = 332
        Me.BTN_Copia_N_Menor_Calibra_6.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_6.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_6.Name = "BTN_Copia_N_Menor_Calibra_6"
        Me.BTN_Copia_N_Menor_Calibra_6.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_6.TabIndex = 520
        Me.BTN_Copia_N_Menor_Calibra_6.Text = "Copia"
        Me.LBL_333.Location = New System.Drawing.Point(6, 109)
        Me.LBL_333.Name = "LBL_333"
        Me.LBL_333.Size = New System.Drawing.Size(170, 20)
        Me.TXT_333.Location = New System.Drawing.Point(180, 106)
        Me.TXT_333.Name = "TXT_333"
        Me.TXT_333.Size = New System.Drawing.Size(70, 20)
        Me.TXT_333.TabIndex = 333
        Me.LBL_334.Location = New System.Drawing.Point(6, 137)
        Me.LBL_334.Name = "LBL_334"
        Me.LBL_334.Size = New System.Drawing.Size(170, 20)
        Me.TXT_334.Location = New System.Drawing.Point(180, 134)
        Me.TXT_334.Name = "TXT_334"
        Me.TXT_334.Size = New System.Drawing.Size(70, 20)
        Me.TXT_334.TabIndex = 334
        Me.LBL_Texto_Numero_Atual_Calibra_6.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_6.Name = "LBL_Texto_Numero_Atual_Calibra_6"
        Me.LBL_Texto_Numero_Atual_Calibra_6.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_6.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_6.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_6.Name = "LBL_Numero_Atual_Calibra_6"
        Me.LBL_Numero_Atual_Calibra_6.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_6.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_6.Name = "LBL_Texto_Val_Atual_Calibra_6"
        Me.LBL_Texto_Val_Atual_Calibra_6.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_6.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_6.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_6.Name = "LBL_Val_Atual_Calibra_6"
        Me.LBL_Val_Atual_Calibra_6.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_6.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_6.Name = "LBL_Info_N_Maior_Calibra_6"
        Me.LBL_Info_N_Maior_Calibra_6.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_6.Controls.Add(Me.LBL_330)
        Me.GRBOX_Calibra_6.Controls.Add(Me.TXT_330)
        Me.GRBOX_Calibra_6.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_6)
        Me.GRBOX_Calibra_6.Controls.Add(Me.LBL_331)
        Me.GRBOX_Calibra_6.Controls.Add(Me.TXT_331)
        Me.GRBOX_Calibra_6.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_6)
        Me.GRBOX_Calibra_6.Controls.Add(Me.LBL_332)
        Me.GRBOX_Calibra_6.Controls.Add(Me.TXT_332)
        Me.GRBOX_Calibra_6.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_6)
        Me.GRBOX_Calibra_6.Controls.Add(Me.LBL_333)
        Me.GRBOX_Calibra_6.Controls.Add(Me.TXT_333)
        Me.GRBOX_Calibra_6.Controls.Add(Me.LBL_334)
        Me.GRBOX_Calibra_6.Controls.Add(Me.TXT_334)
        Me.GRBOX_Calibra_6.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_6)
        Me.GRBOX_Calibra_6.Controls.Add(Me.LBL_Numero_Atual_Calibra_6)
        Me.GRBOX_Calibra_6.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_6)
        Me.GRBOX_Calibra_6.Controls.Add(Me.LBL_Val_Atual_Calibra_6)
        Me.GRBOX_Calibra_6.Controls.Add(Me.LBL_Info_N_Maior_Calibra_6)
        Me.GRBOX_Calibra_6.Location = New System.Drawing.Point(6, 6)
        Me.GRBOX_Calibra_6.Name = "GRBOX_Calibra_6"
        Me.GRBOX_Calibra_6.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_6.TabIndex = 6
        Me.GRBOX_Calibra_6.TabStop = False
        Me.LBL_335.Location = New System.Drawing.Point(6, 25)
        Me.LBL_335.Name = "LBL_335"
        Me.LBL_335.Size = New System.Drawing.Size(170, 20)
        Me.TXT_335.Location = New System.Drawing.Point(180, 22)
        Me.TXT_335.Name = "TXT_335"
        Me.TXT_335.Size = New System.Drawing.Size(70, 20)
        Me.TXT_335.TabIndex = 335
        Me.BTN_Copia_N_Maior_Calibra_7.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_7.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_7.Name = "BTN_Copia_N_Maior_Calibra_7"
        Me.BTN_Copia_N_Maior_Calibra_7.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_7.TabIndex = 521
        Me.BTN_Copia_N_Maior_Calibra_7.Text = "Copia"
        Me.LBL_336.Location = New System.Drawing.Point(6, 53)
        Me.LBL_336.Name = "LBL_336"
        Me.LBL_336.Size = New System.Drawing.Size(170, 20)
        Me.TXT_336.Location = New System.Drawing.Point(180, 50)
        Me.TXT_336.Name = "TXT_336"
        Me.TXT_336.Size = New System.Drawing.Size(70, 20)
        Me.TXT_336.TabIndex = 336
        Me.BTN_Copia_Numero_Meio_Calibra_7.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_7.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_7.Name = "BTN_Copia_Numero_Meio_Calibra_7"
        Me.BTN_Copia_Numero_Meio_Calibra_7.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_7.TabIndex = 522
        Me.BTN_Copia_Numero_Meio_Calibra_7.Text = "Copia"
        Me.LBL_337.Location = New System.Drawing.Point(6, 81)
        Me.LBL_337.Name = "LBL_337"
        Me.LBL_337.Size = New System.Drawing.Size(170, 20)
        Me.TXT_337.Location = New System.Drawing.Point(180, 78)
        Me.TXT_337.Name = "TXT_337"
        Me.TXT_337.Size = New System.Drawing.Size(70, 20)
        Me.TXT_337.TabIndex = 337
        Me.BTN_Copia_N_Menor_Calibra_7.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_7.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_7.Name = "BTN_Copia_N_Menor_Calibra_7"
        Me.BTN_Copia_N_Menor_Calibra_7.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_7.TabIndex = 523
        Me.BTN_Copia_N_Menor_Calibra_7.Text = "Copia"
        Me.LBL_338.Location = New System.Drawing.Point(6, 109)
        Me.LBL_338.Name = "LBL_338"
        Me.LBL_338.Size = New System.Drawing.Size(170, 20)
        Me.TXT_338.Location = New System.Drawing.Point(180, 106)
        Me.TXT_338.Name = "TXT_338"
        Me.TXT_338.Size = New System.Drawing.Size(70, 20)
        Me.TXT_338.TabIndex = 338
        Me.LBL_339.Location = New System.Drawing.Point(6, 137)
        Me.LBL_339.Name = "LBL_339"
        Me.LBL_339.Size = New System.Drawing.Size(170, 20)
        Me.TXT_339.Location = New System.Drawing.Point(180, 134)
        Me.TXT_339.Name = "TXT_339"
        Me.TXT_339.Size = New System.Drawing.Size(70, 20)
        Me.TXT_339.TabIndex = 339
        Me.LBL_Texto_Numero_Atual_Calibra_7.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_7.Name = "LBL_Texto_Numero_Atual_Calibra_7"
        Me.LBL_Texto_Numero_Atual_Calibra_7.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_7.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_7.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_7.Name = "LBL_Numero_Atual_Calibra_7"
        Me.LBL_Numero_Atual_Calibra_7.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_7.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_7.Name = "LBL_Texto_Val_Atual_Calibra_7"
        Me.LBL_Texto_Val_Atual_Calibra_7.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_7.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_7.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_7.Name = "LBL_Val_Atual_Calibra_7"
        Me.LBL_Val_Atual_Calibra_7.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_7.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_7.Name = "LBL_Info_N_Maior_Calibra_7"
        Me.LBL_Info_N_Maior_Calibra_7.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_7.Controls.Add(Me.LBL_335)
        Me.GRBOX_Calibra_7.Controls.Add(Me.TXT_335)
        Me.GRBOX_Calibra_7.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_7)
        Me.GRBOX_Calibra_7.Controls.Add(Me.LBL_336)
        Me.GRBOX_Calibra_7.Controls.Add(Me.TXT_336)
        Me.GRBOX_Calibra_7.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_7)
        Me.GRBOX_Calibra_7.Controls.Add(Me.LBL_337)
        Me.GRBOX_Calibra_7.Controls.Add(Me.TXT_337)
        Me.GRBOX_Calibra_7.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_7)
        Me.GRBOX_Calibra_7.Controls.Add(Me.LBL_338)
        Me.GRBOX_Calibra_7.Controls.Add(Me.TXT_338)
        Me.GRBOX_Calibra_7.Controls.Add(Me.LBL_339)
        Me.GRBOX_Calibra_7.Controls.Add(Me.TXT_339)
        Me.GRBOX_Calibra_7.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_7)
        Me.GRBOX_Calibra_7.Controls.Add(Me.LBL_Numero_Atual_Calibra_7)
        Me.GRBOX_Calibra_7.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_7)
        Me.GRBOX_Calibra_7.Controls.Add(Me.LBL_Val_Atual_Calibra_7)
        Me.GRBOX_Calibra_7.Controls.Add(Me.LBL_Info_N_Maior_Calibra_7)
        Me.GRBOX_Calibra_7.Location = New System.Drawing.Point(332, 6)
        Me.GRBOX_Calibra_7.Name = "GRBOX_Calibra_7"
        Me.GRBOX_Calibra_7.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_7.TabIndex = 7
        Me.GRBOX_Calibra_7.TabStop = False
        Me.LBL_340.Location = New System.Drawing.Point(6, 25)
        Me.LBL_340.Name = "LBL_340"
        Me.LBL_340.Size = New System.Drawing.Size(170, 20)
        Me.TXT_340.Location = New System.Drawing.Point(180, 22)
        Me.TXT_340.Name = "TXT_340"
        Me.TXT_340.Size = New System.Drawing.Size(70, 20)
        Me.TXT_340.TabIndex = 340
        Me.BTN_Copia_N_Maior_Calibra_8.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_8.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_8.Name = "BTN_Copia_N_Maior_Calibra_8"
        Me.BTN_Copia_N_Maior_Calibra_8.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_8.TabIndex = 524
        Me.BTN_Copia_N_Maior_Calibra_8.Text = "Copia"
        Me.LBL_341.Location = New System.Drawing.Point(6, 53)
        Me.LBL_341.Name = "LBL_341"
        Me.LBL_341.Size = New System.Drawing.Size(170, 20)
        Me.TXT_341.Location = New System.Drawing.Point(180, 50)
        Me.TXT_341.Name = "TXT_341"
        Me.TXT_341.Size = New System.Drawing.Size(70, 20)
        Me.TXT_341.TabIndex = 341
        Me.BTN_Copia_Numero_Meio_Calibra_8.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_8.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_8.Name = "BTN_Copia_Numero_Meio_Calibra_8"
        Me.BTN_Copia_Numero_Meio_Calibra_8.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_8.TabIndex = 525
        Me.BTN_Copia_Numero_Meio_Calibra_8.Text = "Copia"
        Me.LBL_342.Location = New System.Drawing.Point(6, 81)
        Me.LBL_342.Name = "LBL_342"
        Me.LBL_342.Size = New System.Drawing.Size(170, 20)
        Me.TXT_342.Location = New System.Drawing.Point(180, 78)
        Me.TXT_342.Name = "TXT_342"
        Me.TXT_342.Size = New System.Drawing.Size(70, 20)
        Me.TXT_342.TabIndex = 342
        Me.BTN_Copia_N_Menor_Calibra_8.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_8.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_8.Name = "BTN_Copia_N_Menor_Calibra_8"
        Me.BTN_Copia_N_Menor_Calibra_8.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_8.TabIndex = 526
        Me.BTN_Copia_N_Menor_Calibra_8.Text = "Copia"
        Me.LBL_343.Location = New System.Drawing.Point(6, 109)
        Me.LBL_343.Name = "LBL_343"
        Me.LBL_343.Size = New System.Drawing.Size(170, 20)
        Me.TXT_343.Location = New System.Drawing.Point(180, 106)
        Me.TXT_343.Name = "TXT_343"
        Me.TXT_343.Size = New System.Drawing.Size(70, 20)
        Me.TXT_343.TabIndex = 343
        Me.LBL_344.Location = New System.Drawing.Point(6, 137)
        Me.LBL_344.Name = "LBL_344"
        Me.LBL_344.Size = New System.Drawing.Size(170, 20)
        Me.TXT_344.Location = New System.Drawing.Point(180, 134)
        Me.TXT_344.Name = "TXT_344"
        Me.TXT_344.Size = New System.Drawing.Size(70, 20)
        Me.TXT_344.TabIndex = 344
        Me.LBL_Texto_Numero_Atual_Calibra_8.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_8.Name = "LBL_Texto_Numero_Atual_Calibra_8"
        Me.LBL_Texto_Numero_Atual_Calibra_8.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_8.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_8.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_8.Name = "LBL_Numero_Atual_Calibra_8"
        Me.LBL_Numero_Atual_Calibra_8.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_8.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_8.Name = "LBL_Texto_Val_Atual_Calibra_8"
        Me.LBL_Texto_Val_Atual_Calibra_8.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_8.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_8.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_8.Name = "LBL_Val_Atual_Calibra_8"
        Me.LBL_Val_Atual_Calibra_8.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_8.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_8.Name = "LBL_Info_N_Maior_Calibra_8"
        Me.LBL_Info_N_Maior_Calibra_8.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_8.Controls.Add(Me.LBL_340)
        Me.GRBOX_Calibra_8.Controls.Add(Me.TXT_340)
        Me.GRBOX_Calibra_8.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_8)
        Me.GRBOX_Calibra_8.Controls.Add(Me.LBL_341)
        Me.GRBOX_Calibra_8.Controls.Add(Me.TXT_341)
        Me.GRBOX_Calibra_8.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_8)
        Me.GRBOX_Calibra_8.Controls.Add(Me.LBL_342)
        Me.GRBOX_Calibra_8.Controls.Add(Me.TXT_342)
        Me.GRBOX_Calibra_8.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_8)
        Me.GRBOX_Calibra_8.Controls.Add(Me.LBL_343)
        Me.GRBOX_Calibra_8.Controls.Add(Me.TXT_343)
        Me.GRBOX_Calibra_8.Controls.Add(Me.LBL_344)
        Me.GRBOX_Calibra_8.Controls.Add(Me.TXT_344)
        Me.GRBOX_Calibra_8.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_8)
        Me.GRBOX_Calibra_8.Controls.Add(Me.LBL_Numero_Atual_Calibra_8)
        Me.GRBOX_Calibra_8.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_8)
        Me.GRBOX_Calibra_8.Controls.Add(Me.LBL_Val_Atual_Calibra_8)
        Me.GRBOX_Calibra_8.Controls.Add(Me.LBL_Info_N_Maior_Calibra_8)
        Me.GRBOX_Calibra_8.Location = New System.Drawing.Point(658, 6)
        Me.GRBOX_Calibra_8.Name = "GRBOX_Calibra_8"
        Me.GRBOX_Calibra_8.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_8.TabIndex = 8
        Me.GRBOX_Calibra_8.TabStop = False
        Me.LBL_345.Location = New System.Drawing.Point(6, 25)
        Me.LBL_345.Name = "LBL_345"
        Me.LBL_345.Size = New System.Drawing.Size(170, 20)
        Me.TXT_345.Location = New System.Drawing.Point(180, 22)
        Me.TXT_345.Name = "TXT_345"
        Me.TXT_345.Size = New System.Drawing.Size(70, 20)
        Me.TXT_345.TabIndex = 345
        Me.BTN_Copia_N_Maior_Calibra_9.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_9.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_9.Name = "BTN_Copia_N_Maior_Calibra_9"
        Me.BTN_Copia_N_Maior_Calibra_9.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_9.TabIndex = 527
        Me.BTN_Copia_N_Maior_Calibra_9.Text = "Copia"
        Me.LBL_346.Location = New System.Drawing.Point(6, 53)
        Me.LBL_346.Name = "LBL_346"
        Me.LBL_346.Size = New System.Drawing.Size(170, 20)
        Me.TXT_346.Location = New System.Drawing.Point(180, 50)
        Me.TXT_346.Name = "TXT_346"
        Me.TXT_346.Size = New System.Drawing.Size(70, 20)
        Me.TXT_346.TabIndex = 346
        Me.BTN_Copia_Numero_Meio_Calibra_9.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_9.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_9.Name = "BTN_Copia_Numero_Meio_Calibra_9"
        Me.BTN_Copia_Numero_Meio_Calibra_9.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_9.TabIndex = 528
        Me.BTN_Copia_Numero_Meio_Calibra_9.Text = "Copia"
        Me.LBL_347.Location = New System.Drawing.Point(6, 81)
        Me.LBL_347.Name = "LBL_347"
        Me.LBL_347.Size = New System.Drawing.Size(170, 20)
        Me.TXT_347.Location = New System.Drawing.Point(180, 78)
        Me.TXT_347.Name = "TXT_347"
        Me.TXT_347.Size = New System.Drawing.Size(70, 20)
        Me.TXT_347.TabIndex = 347
        Me.BTN_Copia_N_Menor_Calibra_9.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_9.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_9.Name = "BTN_Copia_N_Menor_Calibra_9"
        Me.BTN_Copia_N_Menor_Calibra_9.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_9.TabIndex = 529
        Me.BTN_Copia_N_Menor_Calibra_9.Text = "Copia"
        Me.LBL_348.Location = New System.Drawing.Point(6, 109)
        Me.LBL_348.Name = "LBL_348"
        Me.LBL_348.Size = New System.Drawing.Size(170, 20)
        Me.TXT_348.Location = New System.Drawing.Point(180, 106)
        Me.TXT_348.Name = "TXT_348"
        Me.TXT_348.Size = New System.Drawing.Size(70, 20)
        Me.TXT_348.TabIndex = 348
        Me.LBL_349.Location = New System.Drawing.Point(6, 137)
        Me.LBL_349.Name = "LBL_349"
        Me.LBL_349.Size = New System.Drawing.Size(170, 20)
        Me.TXT_349.Location = New System.Drawing.Point(180, 134)
        Me.TXT_349.Name = "TXT_349"
        Me.TXT_349.Size = New System.Drawing.Size(70, 20)
        Me.TXT_349.TabIndex = 349
        Me.LBL_Texto_Numero_Atual_Calibra_9.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_9.Name = "LBL_Texto_Numero_Atual_Calibra_9"
        Me.LBL_Texto_Numero_Atual_Calibra_9.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_9.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_9.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_9.Name = "LBL_Numero_Atual_Calibra_9"
        Me.LBL_Numero_Atual_Calibra_9.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_9.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_9.Name = "LBL_Texto_Val_Atual_Calibra_9"
        Me.LBL_Texto_Val_Atual_Calibra_9.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_9.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_9.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_9.Name = "LBL_Val_Atual_Calibra_9"
        Me.LBL_Val_Atual_Calibra_9.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_9.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_9.Name = "LBL_Info_N_Maior_Calibra_9"
        Me.LBL_Info_N_Maior_Calibra_9.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_9.Controls.Add(Me.LBL_345)
        Me.GRBOX_Calibra_9.Controls.Add(Me.TXT_345)
        Me.GRBOX_Calibra_9.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_9)
        Me.GRBOX_Calibra_9.Controls.Add(Me.LBL_346)
        Me.GRBOX_Calibra_9.Controls.Add(Me.TXT_346)
        Me.GRBOX_Calibra_9.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_9)
        Me.GRBOX_Calibra_9.Controls.Add(Me.LBL_347)
        Me.GRBOX_Calibra_9.Controls.Add(Me.TXT_347)
        Me.GRBOX_Calibra_9.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_9)
        Me.GRBOX_Calibra_9.Controls.Add(Me.LBL_348)
        Me.GRBOX_Calibra_9.Controls.Add(Me.TXT_348)
        Me.GRBOX_Calibra_9.Controls.Add(Me.LBL_349)
        Me.GRBOX_Calibra_9.Controls.Add(Me.TXT_349)
        Me.GRBOX_Calibra_9.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_9)
        Me.GRBOX_Calibra_9.Controls.Add(Me.LBL_Numero_Atual_Calibra_9)
        Me.GRBOX_Calibra_9.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_9)
        Me.GRBOX_Calibra_9.Controls.Add(Me.LBL_Val_Atual_Calibra_9)
        Me.GRBOX_Calibra_9.Controls.Add(Me.LBL_Info_N_Maior_Calibra_9)
        Me.GRBOX_Calibra_9.Location = New System.Drawing.Point(6, 304)
        Me.GRBOX_Calibra_9.Name = "GRBOX_Calibra_9"
        Me.GRBOX_Calibra_9.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_9.TabIndex = 9
        Me.GRBOX_Calibra_9.TabStop = False
        Me.LBL_350.Location = New System.Drawing.Point(6, 25)
        Me.LBL_350.Name = "LBL_350"
        Me.LBL_350.Size = New System.Drawing.Size(170, 20)
        Me.TXT_350.Location = New System.Drawing.Point(180, 22)
        Me.TXT_350.Name = "TXT_350"
        Me.TXT_350.Size = New System.Drawing.Size(70, 20)
        Me.TXT_350.TabIndex = 350
        Me.BTN_Copia_N_Maior_Calibra_10.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_10.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_10.Name = "BTN_Copia_N_Maior_Calibra_10"
        Me.BTN_Copia_N_Maior_Calibra_10.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_10.TabIndex = 530
        Me.BTN_Copia_N_Maior_Calibra_10.Text = "Copia"
        Me.LBL_351.Location = New System.Drawing.Point(6, 53)
        Me.LBL_351.Name = "LBL_351"
        Me.LBL_351.Size = New System.Drawing.Size(170, 20)
        Me.TXT_351.Location = New System.Drawing.Point(180, 50)
        Me.TXT_351.Name = "TXT_351"
        Me.TXT_351.Size = New System.Drawing.Size(70, 20)
        Me.TXT_351.TabIndex = 351
        Me.BTN_Copia_Numero_Meio_Calibra_10.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_10.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_10.Name = "BTN_Copia_Numero_Meio_Calibra_10"
        Me.BTN_Copia_Numero_Meio_Calibra_10.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_10.TabIndex = 531
        Me.BTN_Copia_Numero_Meio_Calibra_10.Text = "Copia"
        Me.LBL_352.Location = New System.Drawing.Point(6, 81)
        Me.LBL_352.Name = "LBL_352"
        Me.LBL_352.Size = New System.Drawing.Size(170, 20)
        Me.TXT_352.Location = New System.Drawing.Point(180, 78)
        Me.TXT_352.Name = "TXT_352"
        Me.TXT_352.Size = New System.Drawing.Size(70, 20)
        Me.TXT_352.TabIndex = 352
        Me.BTN_Copia_N_Menor_Calibra_10.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_10.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_10.Name = "BTN_Copia_N_Menor_Calibra_10"
        Me.BTN_Copia_N_Menor_Calibra_10.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_10.TabIndex = 532
        Me.BTN_Copia_N_Menor_Calibra_10.Text = "Copia"
        Me.LBL_353.Location = New System.Drawing.Point(6, 109)
        Me.LBL_353.Name = "LBL_353"
        Me.LBL_353.Size = New System.Drawing.Size(170, 20)
        Me.TXT_353.Location = New System.Drawing.Point(180, 106)
        Me.TXT_353.Name = "TXT_353"
        Me.TXT_353.Size = New System.Drawing.Size(70, 20)
        Me.TXT_353.TabIndex = 353
        Me.LBL_354.Location = New System.Drawing.Point(6, 137)
        Me.LBL_354.Name = "LBL_354"
        Me.LBL_354.Size = New System.Drawing.Size(170, 20)
        Me.TXT_354.Location = New System.Drawing.Point(180, 134)
        Me.TXT_354.Name = "TXT_354"
        Me.TXT_354.Size = New System.Drawing.Size(70, 20)
        Me.TXT_354.TabIndex = 354
        Me.LBL_Texto_Numero_Atual_Calibra_10.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_10.Name = "LBL_Texto_Numero_Atual_Calibra_10"
        Me.LBL_Texto_Numero_Atual_Calibra_10.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_10.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_10.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_10.Name = "LBL_Numero_Atual_Calibra_10"
        Me.LBL_Numero_Atual_Calibra_10.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_10.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_10.Name = "LBL_Texto_Val_Atual_Calibra_10"
        Me.LBL_Texto_Val_Atual_Calibra_10.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_10.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_10.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_10.Name = "LBL_Val_Atual_Calibra_10"
        Me.LBL_Val_Atual_Calibra_10.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_10.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_10.Name = "LBL_Info_N_Maior_Calibra_10"
        Me.LBL_Info_N_Maior_Calibra_10.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_10.Controls.Add(Me.LBL_350)
        Me.GRBOX_Calibra_10.Controls.Add(Me.TXT_350)
        Me.GRBOX_Calibra_10.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_10)
        Me.GRBOX_Calibra_10.Controls.Add(Me.LBL_351)
        Me.GRBOX_Calibra_10.Controls.Add(Me.TXT_351)
        Me.GRBOX_Calibra_10.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_10)
        Me.GRBOX_Calibra_10.Controls.Add(Me.LBL_352)
        Me.GRBOX_Calibra_10.Controls.Add(Me.TXT_352)
        Me.GRBOX_Calibra_10.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_10)
        Me.GRBOX_Calibra_10.Controls.Add(Me.LBL_353)
        Me.GRBOX_Calibra_10.Controls.Add(Me.TXT_353)
        Me.GRBOX_Calibra_10.Controls.Add(Me.LBL_354)
        Me.GRBOX_Calibra_10.Controls.Add(Me.TXT_354)
        Me.GRBOX_Calibra_10.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_10)
        Me.GRBOX_Calibra_10.Controls.Add(Me.LBL_Numero_Atual_Calibra_10)
        Me.GRBOX_Calibra_10.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_10)
        Me.GRBOX_Calibra_10.Controls.Add(Me.LBL_Val_Atual_Calibra_10)
        Me.GRBOX_Calibra_10.Controls.Add(Me.LBL_Info_N_Maior_Calibra_10)
        Me.GRBOX_Calibra_10.Location = New System.Drawing.Point(332, 304)
        Me.GRBOX_Calibra_10.Name = "GRBOX_Calibra_10"
        Me.GRBOX_Calibra_10.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_10.TabIndex = 10
        Me.GRBOX_Calibra_10.TabStop = False
        Me.LBL_355.Location = New System.Drawing.Point(6, 25)
        Me.LBL_355.Name = "LBL_355"
        Me.LBL_355.Size = New System.Drawing.Size(170, 20)
        Me.TXT_355.Location = New System.Drawing.Point(180, 22)
        Me.TXT_355.Name = "TXT_355"
        Me.TXT_355.Size = New System.Drawing.Size(70, 20)
        Me.TXT_355.TabIndex = 355
        Me.BTN_Copia_N_Maior_Calibra_11.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_11.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_11.Name = "BTN_Copia_N_Maior_Calibra_11"
        Me.BTN_Copia_N_Maior_Calibra_11.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_11.TabIndex = 533
        Me.BTN_Copia_N_Maior_Calibra_11.Text = "Copia"
        Me.LBL_356.Location = New System.Drawing.Point(6, 53)
        Me.LBL_356.Name = "LBL_356"
        Me.LBL_356.Size = New System.Drawing.Size(170, 20)
        Me.TXT_356.Location = New System.Drawing.Point(180, 50)
        Me.TXT_356.Name = "TXT_356"
        Me.TXT_356.Size = New System.Drawing.Size(70, 20)
        Me.TXT_356.TabIndex = 356
        Me.BTN_Copia_Numero_Meio_Calibra_11.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_11.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_11.Name = "BTN_Copia_Numero_Meio_Calibra_11"
        Me.BTN_Copia_Numero_Meio_Calibra_11.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_11.TabIndex = 534
        Me.BTN_Copia_Numero_Meio_Calibra_11.Text = "Copia"
        Me.LBL_357.Location = New System.Drawing.Point(6, 81)
        Me.LBL_357.Name = "LBL_357"
        Me.LBL_357.Size = New System.Drawing.Size(170, 20)
        Me.TXT_357.Location = New System.Drawing.Point(180, 78)
        Me.TXT_357.Name = "TXT_357"
        Me.TXT_357.Size = New System.Drawing.Size(70, 20)
        Me.TXT_357.TabIndex = 357
        Me.BTN_Copia_N_Menor_Calibra_11.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_11.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_11.Name = "BTN_Copia_N_Menor_Calibra_11"
        Me.BTN_Copia_N_Menor_Calibra_11.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_11.TabIndex = 535
        Me.BTN_Copia_N_Menor_Calibra_11.Text = "Copia"
        Me.LBL_358.Location = New System.Drawing.Point(6, 109)
        Me.LBL_358.Name = "LBL_358"
        Me.LBL_358.Size = New System.Drawing.Size(170, 20)
        Me.TXT_358.Location = New System.Drawing.Point(180, 106)
        Me.TXT_358.Name = "TXT_358"
        Me.TXT_358.Size = New System.Drawing.Size(70, 20)
        Me.TXT_358.TabIndex = 358
        Me.LBL_359.Location = New System.Drawing.Point(6, 137)
        Me.LBL_359.Name = "LBL_359"
        Me.LBL_359.Size = New System.Drawing.Size(170, 20)
        Me.TXT_359.Location = New System.Drawing.Point(180, 134)
        Me.TXT_359.Name = "TXT_359"
        Me.TXT_359.Size = New System.Drawing.Size(70, 20)
        Me.TXT_359.TabIndex = 359
        Me.LBL_Texto_Numero_Atual_Calibra_11.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_11.Name = "LBL_Texto_Numero_Atual_Calibra_11"
        Me.LBL_Texto_Numero_Atual_Calibra_11.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_11.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_11.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_11.Name = "LBL_Numero_Atual_Calibra_11"
        Me.LBL_Numero_Atual_Calibra_11.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_11.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_11.Name = "LBL_Texto_Val_Atual_Calibra_11"
        Me.LBL_Texto_Val_Atual_Calibra_11.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_11.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_11.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_11.Name = "LBL_Val_Atual_Calibra_11"
        Me.LBL_Val_Atual_Calibra_11.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_11.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_11.Name = "LBL_Info_N_Maior_Calibra_11"
        Me.LBL_Info_N_Maior_Calibra_11.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_11.Controls.Add(Me.LBL_355)
        Me.GRBOX_Calibra_11.Controls.Add(Me.TXT_355)
        Me.GRBOX_Calibra_11.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_11)
        Me.GRBOX_Calibra_11.Controls.Add(Me.LBL_356)
        Me.GRBOX_Calibra_11.Controls.Add(Me.TXT_356)
        Me.GRBOX_Calibra_11.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_11)
        Me.GRBOX_Calibra_11.Controls.Add(Me.LBL_357)
        Me.GRBOX_Calibra_11.Controls.Add(Me.TXT_357)
        Me.GRBOX_Calibra_11.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_11)
        Me.GRBOX_Calibra_11.Controls.Add(Me.LBL_358)
        Me.GRBOX_Calibra_11.Controls.Add(Me.TXT_358)
        Me.GRBOX_Calibra_11.Controls.Add(Me.LBL_359)
        Me.GRBOX_Calibra_11.Controls.Add(Me.TXT_359)
        Me.GRBOX_Calibra_11.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_11)
        Me.GRBOX_Calibra_11.Controls.Add(Me.LBL_Numero_Atual_Calibra_11)
        Me.GRBOX_Calibra_11.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_11)
        Me.GRBOX_Calibra_11.Controls.Add(Me.LBL_Val_Atual_Calibra_11)
        Me.GRBOX_Calibra_11.Controls.Add(Me.LBL_Info_N_Maior_Calibra_11)
        Me.GRBOX_Calibra_11.Location = New System.Drawing.Point(658, 304)
        Me.GRBOX_Calibra_11.Name = "GRBOX_Calibra_11"
        Me.GRBOX_Calibra_11.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_11.TabIndex = 11
        Me.GRBOX_Calibra_11.TabStop = False
        Me.LBL_360.Location = New System.Drawing.Point(6, 25)
        Me.LBL_360.Name = "LBL_360"
        Me.LBL_360.Size = New System.Drawing.Size(170, 20)
        Me.TXT_360.Location = New System.Drawing.Point(180, 22)
        Me.TXT_360.Name = "TXT_360"
        Me.TXT_360.Size = New System.Drawing.Size(70, 20)
        Me.TXT_360.TabIndex = 360
        Me.BTN_Copia_N_Maior_Calibra_12.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_12.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_12.Name = "BTN_Copia_N_Maior_Calibra_12"
        Me.BTN_Copia_N_Maior_Calibra_12.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_12.TabIndex = 536
        Me.BTN_Copia_N_Maior_Calibra_12.Text = "Copia"
        Me.LBL_361.Location = New System.Drawing.Point(6, 53)
        Me.LBL_361.Name = "LBL_361"
        Me.LBL_361.Size = New System.Drawing.Size(170, 20)
        Me.TXT_361.Location = New System.Drawing.Point(180, 50)
        Me.TXT_361.Name = "TXT_361"
        Me.TXT_361.Size = New System.Drawing.Size(70, 20)
        Me.TXT_361.TabIndex = 361
        Me.BTN_Copia_Numero_Meio_Calibra_12.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_12.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_12.Name = "BTN_Copia_Numero_Meio_Calibra_12"
        Me.BTN_Copia_Numero_Meio_Calibra_12.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_12.TabIndex = 537
        Me.BTN_Copia_Numero_Meio_Calibra_12.Text = "Copia"
        Me.LBL_362.Location = New System.Drawing.Point(6, 81)
        Me.LBL_362.Name = "LBL_362"
        Me.LBL_362.Size = New System.Drawing.Size(170, 20)
        Me.TXT_362.Location = New System.Drawing.Point(180, 78)
        Me.TXT_362.Name = "TXT_362"
        Me.TXT_362.Size = New System.Drawing.Size(70, 20)
        Me.TXT_362.TabIndex = 362
        Me.BTN_Copia_N_Menor_Calibra_12.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_12.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_12.Name = "BTN_Copia_N_Menor_Calibra_12"
        Me.BTN_Copia_N_Menor_Calibra_12.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_12.TabIndex = 538
        Me.BTN_Copia_N_Menor_Calibra_12.Text = "Copia"
        Me.LBL_363.Location = New System.Drawing.Point(6, 109)
        Me.LBL_363.Name = "LBL_363"
        Me.LBL_363.Size = New System.Drawing.Size(170, 20)
        Me.TXT_363.Location = New System.Drawing.Point(180, 106)
        Me.TXT_363.Name = "TXT_363"
        Me.TXT_363.Size = New System.Drawing.Size(70, 20)
        Me.TXT_363.TabIndex = 363
        Me.LBL_364.Location = New System.Drawing.Point(6, 137)
        Me.LBL_364.Name = "LBL_364"
        Me.LBL_364.Size = New System.Drawing.Size(170, 20)
        Me.TXT_364.Location = New System.Drawing.Point(180, 134)
        Me.TXT_364.Name = "TXT_364"
        Me.TXT_364.Size = New System.Drawing.Size(70, 20)
        Me.TXT_364.TabIndex = 364
        Me.LBL_Texto_Numero_Atual_Calibra_12.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_12.Name = "LBL_Texto_Numero_Atual_Calibra_12"
        Me.LBL_Texto_Numero_Atual_Calibra_12.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_12.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_12.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_12.Name = "LBL_Numero_Atual_Calibra_12"
        Me.LBL_Numero_Atual_Calibra_12.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_12.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_12.Name = "LBL_Texto_Val_Atual_Calibra_12"
        Me.LBL_Texto_Val_Atual_Calibra_12.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_12.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_12.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_12.Name = "LBL_Val_Atual_Calibra_12"
        Me.LBL_Val_Atual_Calibra_12.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_12.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_12.Name = "LBL_Info_N_Maior_Calibra_12"
        Me.LBL_Info_N_Maior_Calibra_12.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_12.Controls.Add(Me.LBL_360)
        Me.GRBOX_Calibra_12.Controls.Add(Me.TXT_360)
        Me.GRBOX_Calibra_12.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_12)
        Me.GRBOX_Calibra_12.Controls.Add(Me.LBL_361)
        Me.GRBOX_Calibra_12.Controls.Add(Me.TXT_361)
        Me.GRBOX_Calibra_12.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_12)
        Me.GRBOX_Calibra_12.Controls.Add(Me.LBL_362)
        Me.GRBOX_Calibra_12.Controls.Add(Me.TXT_362)
        Me.GRBOX_Calibra_12.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_12)
        Me.GRBOX_Calibra_12.Controls.Add(Me.LBL_363)
        Me.GRBOX_Calibra_12.Controls.Add(Me.TXT_363)
        Me.GRBOX_Calibra_12.Controls.Add(Me.LBL_364)
        Me.GRBOX_Calibra_12.Controls.Add(Me.TXT_364)
        Me.GRBOX_Calibra_12.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_12)
        Me.GRBOX_Calibra_12.Controls.Add(Me.LBL_Numero_Atual_Calibra_12)
        Me.GRBOX_Calibra_12.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_12)
        Me.GRBOX_Calibra_12.Controls.Add(Me.LBL_Val_Atual_Calibra_12)
        Me.GRBOX_Calibra_12.Controls.Add(Me.LBL_Info_N_Maior_Calibra_12)
        Me.GRBOX_Calibra_12.Location = New System.Drawing.Point(6, 6)
        Me.GRBOX_Calibra_12.Name = "GRBOX_Calibra_12"
        Me.GRBOX_Calibra_12.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_12.TabIndex = 12
        Me.GRBOX_Calibra_12.TabStop = False
        Me.LBL_365.Location = New System.Drawing.Point(6, 25)
        Me.LBL_365.Name = "LBL_365"
        Me.LBL_365.Size = New System.Drawing.Size(170, 20)
        Me.TXT_365.Location = New System.Drawing.Point(180, 22)
        Me.TXT_365.Name = "TXT_365"
        Me.TXT_365.Size = New System.Drawing.Size(70, 20)
        Me.TXT_365.TabIndex = 365
        Me.BTN_Copia_N_Maior_Calibra_13.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_13.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_13.Name = "BTN_Copia_N_Maior_Calibra_13"
        Me.BTN_Copia_N_Maior_Calibra_13.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_13.TabIndex = 539
        Me.BTN_Copia_N_Maior_Calibra_13.Text = "Copia"
        Me.LBL_366.Location = New System.Drawing.Point(6, 53)
        Me.LBL_366.Name = "LBL_366"
        Me.LBL_366.Size = New System.Drawing.Size(170, 20)
        Me.TXT_366.Location = New System.Drawing.Point(180, 50)
        Me.TXT_366.Name = "TXT_366"
        Me.TXT_366.Size = New System.Drawing.Size(70, 20)
        Me.TXT_366.TabIndex = 366
        Me.BTN_Copia_Numero_Meio_Calibra_13.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_13.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_13.Name = "BTN_Copia_Numero_Meio_Calibra_13"
        Me.BTN_Copia_Numero_Meio_Calibra_13.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_13.TabIndex = 540
        Me.BTN_Copia_Numero_Meio_Calibra_13.Text = "Copia"
        Me.LBL_367.Location = New System.Drawing.Point(6, 81)
        Me.LBL_367.Name = "LBL_367"
        Me.LBL_367.Size = New System.Drawing.Size(170, 20)
        Me.TXT_367.Location = New System.Drawing.Point(180, 78)
        Me.TXT_367.Name = "TXT_367"
        Me.TXT_367.Size = New System.Drawing.Size(70, 20)
        Me.TXT_367.TabIndex = 367
        Me.BTN_Copia_N_Menor_Calibra_13.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_13.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_13.Name = "BTN_Copia_N_Menor_Calibra_13"
        Me.BTN_Copia_N_Menor_Calibra_13.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_13.TabIndex = 541
        Me.BTN_Copia_N_Menor_Calibra_13.Text = "Copia"
        Me.LBL_368.Location = New System.Drawing.Point(6, 109)
        Me.LBL_368.Name = "LBL_368"
        Me.LBL_368.Size = New System.Drawing.Size(170, 20)
        Me.TXT_368.Location = New System.Drawing.Point(180, 106)
        Me.TXT_368.Name = "TXT_368"
        Me.TXT_368.Size = New System.Drawing.Size(70, 20)
        Me.TXT_368.TabIndex = 368
        Me.LBL_369.Location = New System.Drawing.Point(6, 137)
        Me.LBL_369.Name = "LBL_369"
        Me.LBL_369.Size = New System.Drawing.Size(170, 20)
        Me.TXT_369.Location = New System.Drawing.Point(180, 134)
        Me.TXT_369.Name = "TXT_369"
        Me.TXT_369.Size = New System.Drawing.Size(70, 20)
        Me.TXT_369.TabIndex = 369
        Me.LBL_Texto_Numero_Atual_Calibra_13.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_13.Name = "LBL_Texto_Numero_Atual_Calibra_13"
        Me.LBL_Texto_Numero_Atual_Calibra_13.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_13.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_13.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_13.Name = "LBL_Numero_Atual_Calibra_13"
        Me.LBL_Numero_Atual_Calibra_13.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_13.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_13.Name = "LBL_Texto_Val_Atual_Calibra_13"
        Me.LBL_Texto_Val_Atual_Calibra_13.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_13.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_13.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_13.Name = "LBL_Val_Atual_Calibra_13"
        Me.LBL_Val_Atual_Calibra_13.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_13.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_13.Name = "LBL_Info_N_Maior_Calibra_13"
        Me.LBL_Info_N_Maior_Calibra_13.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_13.Controls.Add(Me.LBL_365)
        Me.GRBOX_Calibra_13.Controls.Add(Me.TXT_365)
        Me.GRBOX_Calibra_13.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_13)
        Me.GRBOX_Calibra_13.Controls.Add(Me.LBL_366)
        Me.GRBOX_Calibra_13.Controls.Add(Me.TXT_366)
        Me.GRBOX_Calibra_13.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_13)
        Me.GRBOX_Calibra_13.Controls.Add(Me.LBL_367)
        Me.GRBOX_Calibra_13.Controls.Add(Me.TXT_367)
        Me.GRBOX_Calibra_13.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_13)
        Me.GRBOX_Calibra_13.Controls.Add(Me.LBL_368)
        Me.GRBOX_Calibra_13.Controls.Add(Me.TXT_368)
        Me.GRBOX_Calibra_13.Controls.Add(Me.LBL_369)
        Me.GRBOX_Calibra_13.Controls.Add(Me.TXT_369)
        Me.GRBOX_Calibra_13.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_13)
        Me.GRBOX_Calibra_13.Controls.Add(Me.LBL_Numero_Atual_Calibra_13)
        Me.GRBOX_Calibra_13.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_13)
        Me.GRBOX_Calibra_13.Controls.Add(Me.LBL_Val_Atual_Calibra_13)
        Me.GRBOX_Calibra_13.Controls.Add(Me.LBL_Info_N_Maior_Calibra_13)
        Me.GRBOX_Calibra_13.Location = New System.Drawing.Point(332, 6)
        Me.GRBOX_Calibra_13.Name = "GRBOX_Calibra_13"
        Me.GRBOX_Calibra_13.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_13.TabIndex = 13
        Me.GRBOX_Calibra_13.TabStop = False
        Me.LBL_370.Location = New System.Drawing.Point(6, 25)
        Me.LBL_370.Name = "LBL_370"
        Me.LBL_370.Size = New System.Drawing.Size(170, 20)
        Me.TXT_370.Location = New System.Drawing.Point(180, 22)
        Me.TXT_370.Name = "TXT_370"
        Me.TXT_370.Size = New System.Drawing.Size(70, 20)
        Me.TXT_370.TabIndex = 370
        Me.BTN_Copia_N_Maior_Calibra_14.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_14.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_14.Name = "BTN_Copia_N_Maior_Calibra_14"
        Me.BTN_Copia_N_Maior_Calibra_14.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_14.TabIndex = 542
        Me.BTN_Copia_N_Maior_Calibra_14.Text = "Copia"
        Me.LBL_371.Location = New System.Drawing.Point(6, 53)
        Me.LBL_371.Name = "LBL_371"
        Me.LBL_371.Size = New System.Drawing.Size(170, 20)
        Me.TXT_371.Location = New System.Drawing.Point(180, 50)
        Me.TXT_371.Name = "TXT_371"
        Me.TXT_371.Size = New System.Drawing.Size(70, 20)
        Me.TXT_371.TabIndex = 371
        Me.BTN_Copia_Numero_Meio_Calibra_14.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_14.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_14.Name = "BTN_Copia_Numero_Meio_Calibra_14"
        Me.BTN_Copia_Numero_Meio_Calibra_14.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_14.TabIndex = 543
        Me.BTN_Copia_Numero_Meio_Calibra_14.Text = "Copia"
        Me.LBL_372.Location = New System.Drawing.Point(6, 81)
        Me.LBL_372.Name = "LBL_372"
        Me.LBL_372.Size = New System.Drawing.Size(170, 20)
        Me.TXT_372.Location = New System.Drawing.Point(180, 78)
        Me.TXT_372.Name = "TXT_372"
        Me.TXT_372.Size = New System.Drawing.Size(70, 20)
        Me.TXT_372.TabIndex = 372
        Me.BTN_Copia_N_Menor_Calibra_14.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_14.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_14.Name = "BTN_Copia_N_Menor_Calibra_14"
        Me.BTN_Copia_N_Menor_Calibra_14.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_14.TabIndex = 544
        Me.BTN_Copia_N_Menor_Calibra_14.Text = "Copia"
        Me.LBL_373.Location = New System.Drawing.Point(6, 109)
        Me.LBL_373.Name = "LBL_373"
        Me.LBL_373.Size = New System.Drawing.Size(170, 20)
        Me.TXT_373.Location = New System.Drawing.Point(180, 106)
        Me.TXT_373.Name = "TXT_373"
        Me.TXT_373.Size = New System.Drawing.Size(70, 20)
        Me.TXT_373.TabIndex = 373
        Me.LBL_374.Location = New System.Drawing.Point(6, 137)
        Me.LBL_374.Name = "LBL_374"
        Me.LBL_374.Size = New System.Drawing.Size(170, 20)
        Me.TXT_374.Location = New System.Drawing.Point(180, 134)
        Me.TXT_374.Name = "TXT_374"
        Me.TXT_374.Size = New System.Drawing.Size(70, 20)
        Me.TXT_374.TabIndex = 374
        Me.LBL_Texto_Numero_Atual_Calibra_14.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_14.Name = "LBL_Texto_Numero_Atual_Calibra_14"
        Me.LBL_Texto_Numero_Atual_Calibra_14.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_14.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_14.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_14.Name = "LBL_Numero_Atual_Calibra_14"
        Me.LBL_Numero_Atual_Calibra_14.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_14.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_14.Name = "LBL_Texto_Val_Atual_Calibra_14"
        Me.LBL_Texto_Val_Atual_Calibra_14.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_14.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_14.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_14.Name = "LBL_Val_Atual_Calibra_14"
        Me.LBL_Val_Atual_Calibra_14.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_14.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_14.Name = "LBL_Info_N_Maior_Calibra_14"
        Me.LBL_Info_N_Maior_Calibra_14.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_14.Controls.Add(Me.LBL_370)
        Me.GRBOX_Calibra_14.Controls.Add(Me.TXT_370)
        Me.GRBOX_Calibra_14.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_14)
        Me.GRBOX_Calibra_14.Controls.Add(Me.LBL_371)
        Me.GRBOX_Calibra_14.Controls.Add(Me.TXT_371)
        Me.GRBOX_Calibra_14.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_14)
        Me.GRBOX_Calibra_14.Controls.Add(Me.LBL_372)
        Me.GRBOX_Calibra_14.Controls.Add(Me.TXT_372)
        Me.GRBOX_Calibra_14.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_14)
        Me.GRBOX_Calibra_14.Controls.Add(Me.LBL_373)
        Me.GRBOX_Calibra_14.Controls.Add(Me.TXT_373)
        Me.GRBOX_Calibra_14.Controls.Add(Me.LBL_374)
        Me.GRBOX_Calibra_14.Controls.Add(Me.TXT_374)
        Me.GRBOX_Calibra_14.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_14)
        Me.GRBOX_Calibra_14.Controls.Add(Me.LBL_Numero_Atual_Calibra_14)
        Me.GRBOX_Calibra_14.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_14)
        Me.GRBOX_Calibra_14.Controls.Add(Me.LBL_Val_Atual_Calibra_14)
        Me.GRBOX_Calibra_14.Controls.Add(Me.LBL_Info_N_Maior_Calibra_14)
        Me.GRBOX_Calibra_14.Location = New System.Drawing.Point(658, 6)
        Me.GRBOX_Calibra_14.Name = "GRBOX_Calibra_14"
        Me.GRBOX_Calibra_14.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_14.TabIndex = 14
        Me.GRBOX_Calibra_14.TabStop = False
        Me.LBL_375.Location = New System.Drawing.Point(6, 25)
        Me.LBL_375.Name = "LBL_375"
        Me.LBL_375.Size = New System.Drawing.Size(170, 20)
        Me.TXT_375.Location = New System.Drawing.Point(180, 22)
        Me.TXT_375.Name = "TXT_375"
        Me.TXT_375.Size = New System.Drawing.Size(70, 20)
        Me.TXT_375.TabIndex = 375
        Me.BTN_Copia_N_Maior_Calibra_15.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_15.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_15.Name = "BTN_Copia_N_Maior_Calibra_15"
        Me.BTN_Copia_N_Maior_Calibra_15.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_15.TabIndex = 545
        Me.BTN_Copia_N_Maior_Calibra_15.Text = "Copia"
        Me.LBL_376.Location = New System.Drawing.Point(6, 53)
        Me.LBL_376.Name = "LBL_376"
        Me.LBL_376.Size = New System.Drawing.Size(170, 20)
        Me.TXT_376.Location = New System.Drawing.Point(180, 50)
        Me.TXT_376.Name = "TXT_376"
        Me.TXT_376.Size = New System.Drawing.Size(70, 20)
        Me.TXT_376.TabIndex = 376
        Me.BTN_Copia_Numero_Meio_Calibra_15.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_15.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_15.Name = "BTN_Copia_Numero_Meio_Calibra_15"
        Me.BTN_Copia_Numero_Meio_Calibra_15.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_15.TabIndex = 546
        Me.BTN_Copia_Numero_Meio_Calibra_15.Text = "Copia"
        Me.LBL_377.Location = New System.Drawing.Point(6, 81)
        Me.LBL_377.Name = "LBL_377"
        Me.LBL_377.Size = New System.Drawing.Size(170, 20)
        Me.TXT_377.Location = New System.Drawing.Point(180, 78)
        Me.TXT_377.Name = "TXT_377"
        Me.TXT_377.Size = New System.Drawing.Size(70, 20)
        Me.TXT_377.TabIndex = 377
        Me.BTN_Copia_N_Menor_Calibra_15.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_15.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_15.Name = "BTN_Copia_N_Menor_Calibra_15"
        Me.BTN_Copia_N_Menor_Calibra_15.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_15.TabIndex = 547
        Me.BTN_Copia_N_Menor_Calibra_15.Text = "Copia"
        Me.LBL_378.Location = New System.Drawing.Point(6, 109)
        Me.LBL_378.Name = "LBL_378"
        Me.LBL_378.Size = New System.Drawing.Size(170, 20)
        Me.TXT_378.Location = New System.Drawing.Point(180, 106)
        Me.TXT_378.Name = "TXT_378"
        Me.TXT_378.Size = New System.Drawing.Size(70, 20)
        Me.TXT_378.TabIndex = 378
        Me.LBL_379.Location = New System.Drawing.Point(6, 137)
        Me.LBL_379.Name = "LBL_379"
        Me.LBL_379.Size = New System.Drawing.Size(170, 20)
        Me.TXT_379.Location = New System.Drawing.Point(180, 134)
        Me.TXT_379.Name = "TXT_379"
        Me.TXT_379.Size = New System.Drawing.Size(70, 20)
        Me.TXT_379.TabIndex = 379
        Me.LBL_Texto_Numero_Atual_Calibra_15.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_15.Name = "LBL_Texto_Numero_Atual_Calibra_15"
        Me.LBL_Texto_Numero_Atual_Calibra_15.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_15.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_15.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_15.Name = "LBL_Numero_Atual_Calibra_15"
        Me.LBL_Numero_Atual_Calibra_15.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_15.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_15.Name = "LBL_Texto_Val_Atual_Calibra_15"
        Me.LBL_Texto_Val_Atual_Calibra_15.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_15.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_15.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_15.Name = "LBL_Val_Atual_Calibra_15"
        Me.LBL_Val_Atual_Calibra_15.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_15.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_15.Name = "LBL_Info_N_Maior_Calibra_15"
        Me.LBL_Info_N_Maior_Calibra_15.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_15.Controls.Add(Me.LBL_375)
        Me.GRBOX_Calibra_15.Controls.Add(Me.TXT_375)
        Me.GRBOX_Calibra_15.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_15)
        Me.GRBOX_Calibra_15.Controls.Add(Me.LBL_376)
        Me.GRBOX_Calibra_15.Controls.Add(Me.TXT_376)
        Me.GRBOX_Calibra_15.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_15)
        Me.GRBOX_Calibra_15.Controls.Add(Me.LBL_377)
        Me.GRBOX_Calibra_15.Controls.Add(Me.TXT_377)
        Me.GRBOX_Calibra_15.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_15)
        Me.GRBOX_Calibra_15.Controls.Add(Me.LBL_378)
        Me.GRBOX_Calibra_15.Controls.Add(Me.TXT_378)
        Me.GRBOX_Calibra_15.Controls.Add(Me.LBL_379)
        Me.GRBOX_Calibra_15.Controls.Add(Me.TXT_379)
        Me.GRBOX_Calibra_15.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_15)
        Me.GRBOX_Calibra_15.Controls.Add(Me.LBL_Numero_Atual_Calibra_15)
        Me.GRBOX_Calibra_15.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_15)
        Me.GRBOX_Calibra_15.Controls.Add(Me.LBL_Val_Atual_Calibra_15)
        Me.GRBOX_Calibra_15.Controls.Add(Me.LBL_Info_N_Maior_Calibra_15)
        Me.GRBOX_Calibra_15.Location = New System.Drawing.Point(6, 304)
        Me.GRBOX_Calibra_15.Name = "GRBOX_Calibra_15"
        Me.GRBOX_Calibra_15.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_15.TabIndex = 15
        Me.GRBOX_Calibra_15.TabStop = False
        Me.LBL_380.Location = New System.Drawing.Point(6, 25)
        Me.LBL_380.Name = "LBL_380"
        Me.LBL_380.Size = New System.Drawing.Size(170, 20)
        Me.TXT_380.Location = New System.Drawing.Point(180, 22)
        Me.TXT_380.Name = "TXT_380"
        Me.TXT_380.Size = New System.Drawing.Size(70, 20)
        Me.TXT_380.TabIndex = 380
        Me.BTN_Copia_N_Maior_Calibra_16.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_16.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_16.Name = "BTN_Copia_N_Maior_Calibra_16"
        Me.BTN_Copia_N_Maior_Calibra_16.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_16.TabIndex = 548
        Me.BTN_Copia_N_Maior_Calibra_16.Text = "Copia"
        Me.LBL_381.Location = New System.Drawing.Point(6, 53)
        Me.LBL_381.Name = "LBL_381"
        Me.LBL_381.Size = New System.Drawing.Size(170, 20)
        Me.TXT_381.Location = New System.Drawing.Point(180, 50)
        Me.TXT_381.Name = "TXT_381"
        Me.TXT_381.Size = New System.Drawing.Size(70, 20)
        Me.TXT_381.TabIndex = 381
        Me.BTN_Copia_Numero_Meio_Calibra_16.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_16.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_16.Name = "BTN_Copia_Numero_Meio_Calibra_16"
        Me.BTN_Copia_Numero_Meio_Calibra_16.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_16.TabIndex = 549
        Me.BTN_Copia_Numero_Meio_Calibra_16.Text = "Copia"
        Me.LBL_382.Location = New System.Drawing.Point(6, 81)
        Me.LBL_382.Name = "LBL_382"
        Me.LBL_382.Size = New System.Drawing.Size(170, 20)
        Me.TXT_382.Location = New System.Drawing.Point(180, 78)
        Me.TXT_382.Name = "TXT_382"
        Me.TXT_382.Size = New System.Drawing.Size(70, 20)
        Me.TXT_382.TabIndex = 382
        Me.BTN_Copia_N_Menor_Calibra_16.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_16.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_16.Name = "BTN_Copia_N_Menor_Calibra_16"
        Me.BTN_Copia_N_Menor_Calibra_16.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_16.TabIndex = 550
        Me.BTN_Copia_N_Menor_Calibra_16.Text = "Copia"
        Me.LBL_383.Location = New System.Drawing.Point(6, 109)
        Me.LBL_383.Name = "LBL_383"
        Me.LBL_383.Size = New System.Drawing.Size(170, 20)
        Me.TXT_383.Location = New System.Drawing.Point(180, 106)
        Me.TXT_383.Name = "TXT_383"
        Me.TXT_383.Size = New System.Drawing.Size(70, 20)
        Me.TXT_383.TabIndex = 383
        Me.LBL_384.Location = New System.Drawing.Point(6, 137)
        Me.LBL_384.Name = "LBL_384"
        Me.LBL_384.Size = New System.Drawing.Size(170, 20)
        Me.TXT_384.Location = New System.Drawing.Point(180, 134)
        Me.TXT_384.Name = "TXT_384"
        Me.TXT_384.Size = New System.Drawing.Size(70, 20)
        Me.TXT_384.TabIndex = 384
        Me.LBL_Texto_Numero_Atual_Calibra_16.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_16.Name = "LBL_Texto_Numero_Atual_Calibra_16"
        Me.LBL_Texto_Numero_Atual_Calibra_16.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_16.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_16.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_16.Name = "LBL_Numero_Atual_Calibra_16"
        Me.LBL_Numero_Atual_Calibra_16.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_16.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_16.Name = "LBL_Texto_Val_Atual_Calibra_16"
        Me.LBL_Texto_Val_Atual_Calibra_16.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_16.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_16.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_16.Name = "LBL_Val_Atual_Calibra_16"
        Me.LBL_Val_Atual_Calibra_16.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_16.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_16.Name = "LBL_Info_N_Maior_Calibra_16"
        Me.LBL_Info_N_Maior_Calibra_16.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_16.Controls.Add(Me.LBL_380)
        Me.GRBOX_Calibra_16.Controls.Add(Me.TXT_380)
        Me.GRBOX_Calibra_16.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_16)
        Me.GRBOX_Calibra_16.Controls.Add(Me.LBL_381)
        Me.GRBOX_Calibra_16.Controls.Add(Me.TXT_381)
        Me.GRBOX_Calibra_16.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_16)
        Me.GRBOX_Calibra_16.Controls.Add(Me.LBL_382)
        Me.GRBOX_Calibra_16.Controls.Add(Me.TXT_382)
        Me.GRBOX_Calibra_16.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_16)
        Me.GRBOX_Calibra_16.Controls.Add(Me.LBL_383)
        Me.GRBOX_Calibra_16.Controls.Add(Me.TXT_383)
        Me.GRBOX_Calibra_16.Controls.Add(Me.LBL_384)
        Me.GRBOX_Calibra_16.Controls.Add(Me.TXT_384)
        Me.GRBOX_Calibra_16.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_16)
        Me.GRBOX_Calibra_16.Controls.Add(Me.LBL_Numero_Atual_Calibra_16)
        Me.GRBOX_Calibra_16.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_16)
        Me.GRBOX_Calibra_16.Controls.Add(Me.LBL_Val_Atual_Calibra_16)
        Me.GRBOX_Calibra_16.Controls.Add(Me.LBL_Info_N_Maior_Calibra_16)
        Me.GRBOX_Calibra_16.Location = New System.Drawing.Point(332, 304)
        Me.GRBOX_Calibra_16.Name = "GRBOX_Calibra_16"
        Me.GRBOX_Calibra_16.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_16.TabIndex = 16
        Me.GRBOX_Calibra_16.TabStop = False
        Me.LBL_385.Location = New System.Drawing.Point(6, 25)
        Me.LBL_385.Name = "LBL_385"
        Me.LBL_385.Size = New System.Drawing.Size(170, 20)
        Me.TXT_385.Location = New System.Drawing.Point(180, 22)
        Me.TXT_385.Name = "TXT_385"
        Me.TXT_385.Size = New System.Drawing.Size(70, 20)
        Me.TXT_385.TabIndex = 385
        Me.BTN_Copia_N_Maior_Calibra_17.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Maior_Calibra_17.Location = New System.Drawing.Point(256, 20)
        Me.BTN_Copia_N_Maior_Calibra_17.Name = "BTN_Copia_N_Maior_Calibra_17"
        Me.BTN_Copia_N_Maior_Calibra_17.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Maior_Calibra_17.TabIndex = 551
        Me.BTN_Copia_N_Maior_Calibra_17.Text = "Copia"
        Me.LBL_386.Location = New System.Drawing.Point(6, 53)
        Me.LBL_386.Name = "LBL_386"
        Me.LBL_386.Size = New System.Drawing.Size(170, 20)
        Me.TXT_386.Location = New System.Drawing.Point(180, 50)
        Me.TXT_386.Name = "TXT_386"
        Me.TXT_386.Size = New System.Drawing.Size(70, 20)
        Me.TXT_386.TabIndex = 386
        Me.BTN_Copia_Numero_Meio_Calibra_17.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_Numero_Meio_Calibra_17.Location = New System.Drawing.Point(256, 48)
        Me.BTN_Copia_Numero_Meio_Calibra_17.Name = "BTN_Copia_Numero_Meio_Calibra_17"
        Me.BTN_Copia_Numero_Meio_Calibra_17.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_Numero_Meio_Calibra_17.TabIndex = 552
        Me.BTN_Copia_Numero_Meio_Calibra_17.Text = "Copia"
        Me.LBL_387.Location = New System.Drawing.Point(6, 81)
        Me.LBL_387.Name = "LBL_387"
        Me.LBL_387.Size = New System.Drawing.Size(170, 20)
        Me.TXT_387.Location = New System.Drawing.Point(180, 78)
        Me.TXT_387.Name = "TXT_387"
        Me.TXT_387.Size = New System.Drawing.Size(70, 20)
        Me.TXT_387.TabIndex = 387
        Me.BTN_Copia_N_Menor_Calibra_17.BackColor = System.Drawing.Color.Silver
        Me.BTN_Copia_N_Menor_Calibra_17.Location = New System.Drawing.Point(256, 76)
        Me.BTN_Copia_N_Menor_Calibra_17.Name = "BTN_Copia_N_Menor_Calibra_17"
        Me.BTN_Copia_N_Menor_Calibra_17.Size = New System.Drawing.Size(56, 24)
        Me.BTN_Copia_N_Menor_Calibra_17.TabIndex = 553
        Me.BTN_Copia_N_Menor_Calibra_17.Text = "Copia"
        Me.LBL_388.Location = New System.Drawing.Point(6, 109)
        Me.LBL_388.Name = "LBL_388"
        Me.LBL_388.Size = New System.Drawing.Size(170, 20)
        Me.TXT_388.Location = New System.Drawing.Point(180, 106)
        Me.TXT_388.Name = "TXT_388"
        Me.TXT_388.Size = New System.Drawing.Size(70, 20)
        Me.TXT_388.TabIndex = 388
        Me.LBL_389.Location = New System.Drawing.Point(6, 137)
        Me.LBL_389.Name = "LBL_389"
        Me.LBL_389.Size = New System.Drawing.Size(170, 20)
        Me.TXT_389.Location = New System.Drawing.Point(180, 134)
        Me.TXT_389.Name = "TXT_389"
        Me.TXT_389.Size = New System.Drawing.Size(70, 20)
        Me.TXT_389.TabIndex = 389
        Me.LBL_Texto_Numero_Atual_Calibra_17.Location = New System.Drawing.Point(6, 164)
        Me.LBL_Texto_Numero_Atual_Calibra_17.Name = "LBL_Texto_Numero_Atual_Calibra_17"
        Me.LBL_Texto_Numero_Atual_Calibra_17.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Numero_Atual_Calibra_17.BackColor = System.Drawing.Color.White
        Me.LBL_Numero_Atual_Calibra_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Numero_Atual_Calibra_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Numero_Atual_Calibra_17.Location = New System.Drawing.Point(180, 164)
        Me.LBL_Numero_Atual_Calibra_17.Name = "LBL_Numero_Atual_Calibra_17"
        Me.LBL_Numero_Atual_Calibra_17.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Texto_Val_Atual_Calibra_17.Location = New System.Drawing.Point(6, 190)
        Me.LBL_Texto_Val_Atual_Calibra_17.Name = "LBL_Texto_Val_Atual_Calibra_17"
        Me.LBL_Texto_Val_Atual_Calibra_17.Size = New System.Drawing.Size(170, 20)
        Me.LBL_Val_Atual_Calibra_17.BackColor = System.Drawing.Color.White
        Me.LBL_Val_Atual_Calibra_17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBL_Val_Atual_Calibra_17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBL_Val_Atual_Calibra_17.Location = New System.Drawing.Point(180, 190)
        Me.LBL_Val_Atual_Calibra_17.Name = "LBL_Val_Atual_Calibra_17"
        Me.LBL_Val_Atual_Calibra_17.Size = New System.Drawing.Size(70, 20)
        Me.LBL_Info_N_Maior_Calibra_17.Location = New System.Drawing.Point(6, 216)
        Me.LBL_Info_N_Maior_Calibra_17.Name = "LBL_Info_N_Maior_Calibra_17"
        Me.LBL_Info_N_Maior_Calibra_17.Size = New System.Drawing.Size(306, 68)
        Me.GRBOX_Calibra_17.Controls.Add(Me.LBL_385)
        Me.GRBOX_Calibra_17.Controls.Add(Me.TXT_385)
        Me.GRBOX_Calibra_17.Controls.Add(Me.BTN_Copia_N_Maior_Calibra_17)
        Me.GRBOX_Calibra_17.Controls.Add(Me.LBL_386)
        Me.GRBOX_Calibra_17.Controls.Add(Me.TXT_386)
        Me.GRBOX_Calibra_17.Controls.Add(Me.BTN_Copia_Numero_Meio_Calibra_17)
        Me.GRBOX_Calibra_17.Controls.Add(Me.LBL_387)
        Me.GRBOX_Calibra_17.Controls.Add(Me.TXT_387)
        Me.GRBOX_Calibra_17.Controls.Add(Me.BTN_Copia_N_Menor_Calibra_17)
        Me.GRBOX_Calibra_17.Controls.Add(Me.LBL_388)
        Me.GRBOX_Calibra_17.Controls.Add(Me.TXT_388)
        Me.GRBOX_Calibra_17.Controls.Add(Me.LBL_389)
        Me.GRBOX_Calibra_17.Controls.Add(Me.TXT_389)
        Me.GRBOX_Calibra_17.Controls.Add(Me.LBL_Texto_Numero_Atual_Calibra_17)
        Me.GRBOX_Calibra_17.Controls.Add(Me.LBL_Numero_Atual_Calibra_17)
        Me.GRBOX_Calibra_17.Controls.Add(Me.LBL_Texto_Val_Atual_Calibra_17)
        Me.GRBOX_Calibra_17.Controls.Add(Me.LBL_Val_Atual_Calibra_17)
        Me.GRBOX_Calibra_17.Controls.Add(Me.LBL_Info_N_Maior_Calibra_17)
        Me.GRBOX_Calibra_17.Location = New System.Drawing.Point(658, 304)
        Me.GRBOX_Calibra_17.Name = "GRBOX_Calibra_17"
        Me.GRBOX_Calibra_17.Size = New System.Drawing.Size(320, 292)
        Me.GRBOX_Calibra_17.TabIndex = 17
        Me.GRBOX_Calibra_17.TabStop = False
        Me.LBL_390.Location = New System.Drawing.Point(6, 13)
        Me.LBL_390.Name = "LBL_390"
        Me.LBL_390.Size = New System.Drawing.Size(170, 20)
        Me.TXT_390.Location = New System.Drawing.Point(180, 10)
        Me.TXT_390.Name = "TXT_390"
        Me.TXT_390.Size = New System.Drawing.Size(70, 20)
        Me.TXT_390.TabIndex = 390
        Me.LBL_391.Location = New System.Drawing.Point(6, 44)
        Me.LBL_391.Name = "LBL_391"
        Me.LBL_391.Size = New System.Drawing.Size(170, 20)
        Me.TXT_391.Location = New System.Drawing.Point(180, 41)
        Me.TXT_391.Name = "TXT_391"
        Me.TXT_391.Size = New System.Drawing.Size(70, 20)
        Me.TXT_391.TabIndex = 391
        Me.LBL_392.Location = New System.Drawing.Point(6, 75)
        Me.LBL_392.Name = "LBL_392"
        Me.LBL_392.Size = New System.Drawing.Size(170, 20)
        Me.TXT_392.Location = New System.Drawing.Point(180, 72)
        Me.TXT_392.Name = "TXT_392"
        Me.TXT_392.Size = New System.Drawing.Size(70, 20)
        Me.TXT_392.TabIndex = 392
        Me.LBL_393.Location = New System.Drawing.Point(6, 106)
        Me.LBL_393.Name = "LBL_393"
        Me.LBL_393.Size = New System.Drawing.Size(170, 20)
        Me.TXT_393.Location = New System.Drawing.Point(180, 103)
        Me.TXT_393.Name = "TXT_393"
        Me.TXT_393.Size = New System.Drawing.Size(70, 20)
        Me.TXT_393.TabIndex = 393
        Me.LBL_394.Location = New System.Drawing.Point(6, 137)
        Me.LBL_394.Name = "LBL_394"
        Me.LBL_394.Size = New System.Drawing.Size(170, 20)
        Me.TXT_394.Location = New System.Drawing.Point(180, 134)
        Me.TXT_394.Name = "TXT_394"
        Me.TXT_394.Size = New System.Drawing.Size(70, 20)
        Me.TXT_394.TabIndex = 394
        Me.LBL_395.Location = New System.Drawing.Point(6, 168)
        Me.LBL_395.Name = "LBL_395"
        Me.LBL_395.Size = New System.Drawing.Size(170, 20)
        Me.TXT_395.Location = New System.Drawing.Point(180, 165)
        Me.TXT_395.Name = "TXT_395"
        Me.TXT_395.Size = New System.Drawing.Size(70, 20)
        Me.TXT_395.TabIndex = 395
        Me.LBL_396.Location = New System.Drawing.Point(332, 13)
        Me.LBL_396.Name = "LBL_396"
        Me.LBL_396.Size = New System.Drawing.Size(170, 20)
        Me.TXT_396.Location = New System.Drawing.Point(506, 10)
        Me.TXT_396.Name = "TXT_396"
        Me.TXT_396.Size = New System.Drawing.Size(70, 20)
        Me.TXT_396.TabIndex = 396
        Me.LBL_397.Location = New System.Drawing.Point(332, 44)
        Me.LBL_397.Name = "LBL_397"
        Me.LBL_397.Size = New System.Drawing.Size(170, 20)
        Me.TXT_397.Location = New System.Drawing.Point(506, 41)
        Me.TXT_397.Name = "TXT_397"
        Me.TXT_397.Size = New System.Drawing.Size(70, 20)
        Me.TXT_397.TabIndex = 397
        Me.LBL_398.Location = New System.Drawing.Point(332, 75)
        Me.LBL_398.Name = "LBL_398"
        Me.LBL_398.Size = New System.Drawing.Size(170, 20)
        Me.TXT_398.Location = New System.Drawing.Point(506, 72)
        Me.TXT_398.Name = "TXT_398"
        Me.TXT_398.Size = New System.Drawing.Size(70, 20)
        Me.TXT_398.TabIndex = 398
        Me.LBL_399.Location = New System.Drawing.Point(332, 106)
        Me.LBL_399.Name = "LBL_399"
        Me.LBL_399.Size = New System.Drawing.Size(170, 20)
        Me.TXT_399.Location = New System.Drawing.Point(506, 103)
        Me.TXT_399.Name = "TXT_399"
        Me.TXT_399.Size = New System.Drawing.Size(70, 20)
        Me.TXT_399.TabIndex = 399
        Me.LBL_400.Location = New System.Drawing.Point(332, 137)
        Me.LBL_400.Name = "LBL_400"
        Me.LBL_400.Size = New System.Drawing.Size(170, 20)
        Me.TXT_400.Location = New System.Drawing.Point(506, 134)
        Me.TXT_400.Name = "TXT_400"
        Me.TXT_400.Size = New System.Drawing.Size(70, 20)
        Me.TXT_400.TabIndex = 400
        Me.TAB_1.Controls.Add(Me.GRBOX_Calibra_0)
        Me.TAB_1.Controls.Add(Me.GRBOX_Calibra_1)
        Me.TAB_1.Controls.Add(Me.GRBOX_Calibra_2)
        Me.TAB_1.Controls.Add(Me.GRBOX_Calibra_3)
        Me.TAB_1.Controls.Add(Me.GRBOX_Calibra_4)
        Me.TAB_1.Controls.Add(Me.GRBOX_Calibra_5)
        Me.TAB_1.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_1.UseVisualStyleBackColor = True
        Me.TAB_1.Location = New System.Drawing.Point(4, 22)
        Me.TAB_1.Name = "TAB_1"
        Me.TAB_1.Size = New System.Drawing.Size(986, 603)
        Me.TAB_1.TabIndex = 0
        Me.TAB_1.Text = "Calibração 0-5"
        Me.TAB_2.Controls.Add(Me.GRBOX_Calibra_6)
        Me.TAB_2.Controls.Add(Me.GRBOX_Calibra_7)
        Me.TAB_2.Controls.Add(Me.GRBOX_Calibra_8)
        Me.TAB_2.Controls.Add(Me.GRBOX_Calibra_9)
        Me.TAB_2.Controls.Add(Me.GRBOX_Calibra_10)
        Me.TAB_2.Controls.Add(Me.GRBOX_Calibra_11)
        Me.TAB_2.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_2.UseVisualStyleBackColor = True
        Me.TAB_2.Location = New System.Drawing.Point(4, 22)
        Me.TAB_2.Name = "TAB_2"
        Me.TAB_2.Size = New System.Drawing.Size(986, 603)
        Me.TAB_2.TabIndex = 1
        Me.TAB_2.Text = "Calibração 6-11"
        Me.TAB_3.Controls.Add(Me.GRBOX_Calibra_12)
        Me.TAB_3.Controls.Add(Me.GRBOX_Calibra_13)
        Me.TAB_3.Controls.Add(Me.GRBOX_Calibra_14)
        Me.TAB_3.Controls.Add(Me.GRBOX_Calibra_15)
        Me.TAB_3.Controls.Add(Me.GRBOX_Calibra_16)
        Me.TAB_3.Controls.Add(Me.GRBOX_Calibra_17)
        Me.TAB_3.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_3.UseVisualStyleBackColor = True
        Me.TAB_3.Location = New System.Drawing.Point(4, 22)
        Me.TAB_3.Name = "TAB_3"
        Me.TAB_3.Size = New System.Drawing.Size(986, 603)
        Me.TAB_3.TabIndex = 2
        Me.TAB_3.Text = "Calibração 12-17"
        Me.TAB_4.Controls.Add(Me.LBL_390)
        Me.TAB_4.Controls.Add(Me.TXT_390)
        Me.TAB_4.Controls.Add(Me.LBL_391)
        Me.TAB_4.Controls.Add(Me.TXT_391)
        Me.TAB_4.Controls.Add(Me.LBL_392)
        Me.TAB_4.Controls.Add(Me.TXT_392)
        Me.TAB_4.Controls.Add(Me.LBL_393)
        Me.TAB_4.Controls.Add(Me.TXT_393)
        Me.TAB_4.Controls.Add(Me.LBL_394)
        Me.TAB_4.Controls.Add(Me.TXT_394)
        Me.TAB_4.Controls.Add(Me.LBL_395)
        Me.TAB_4.Controls.Add(Me.TXT_395)
        Me.TAB_4.Controls.Add(Me.LBL_396)
        Me.TAB_4.Controls.Add(Me.TXT_396)
        Me.TAB_4.Controls.Add(Me.LBL_397)
        Me.TAB_4.Controls.Add(Me.TXT_397)
        Me.TAB_4.Controls.Add(Me.LBL_398)
        Me.TAB_4.Controls.Add(Me.TXT_398)
        Me.TAB_4.Controls.Add(Me.LBL_399)
        Me.TAB_4.Controls.Add(Me.TXT_399)
        Me.TAB_4.Controls.Add(Me.LBL_400)
        Me.TAB_4.Controls.Add(Me.TXT_400)
        Me.TAB_4.Padding = New System.Windows.Forms.Padding(3)
        Me.TAB_4.UseVisualStyleBackColor = True
        Me.TAB_4.Location = New System.Drawing.Point(4, 22)
        Me.TAB_4.Name = "TAB_4"
        Me.TAB_4.Size = New System.Drawing.Size(986, 603)
        Me.TAB_4.TabIndex = 3
        Me.TAB_4.Text = "Valores 390-400"
        Me.TBCON_Calibracao.Controls.Add(Me.TAB_1)
        Me.TBCON_Calibracao.Controls.Add(Me.TAB_2)
        Me.TBCON_Calibracao.Controls.Add(Me.TAB_3)
        Me.TBCON_Calibracao.Controls.Add(Me.TAB_4)
        Me.TBCON_Calibracao.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBCON_Calibracao.Location = New System.Drawing.Point(12, 30)
        Me.TBCON_Calibracao.Name = "TBCON_Calibracao"
        Me.TBCON_Calibracao.SelectedIndex = 0
        Me.TBCON_Calibracao.Size = New System.Drawing.Size(994, 629)
        Me.TBCON_Calibracao.TabIndex = 1
        '
        'FRM_Calibracao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1018, 671)
        Me.Controls.Add(Me.TBCON_Calibracao)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FRM_Calibracao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CALIBRAÇÃO"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TAB_4.ResumeLayout(False)
        Me.TAB_4.PerformLayout()
        Me.TAB_3.ResumeLayout(False)
        Me.TAB_3.PerformLayout()
        Me.TAB_2.ResumeLayout(False)
        Me.TAB_2.PerformLayout()
        Me.TAB_1.ResumeLayout(False)
        Me.TAB_1.PerformLayout()
        Me.GRBOX_Calibra_17.ResumeLayout(False)
        Me.GRBOX_Calibra_17.PerformLayout()
        Me.GRBOX_Calibra_16.ResumeLayout(False)
        Me.GRBOX_Calibra_16.PerformLayout()
        Me.GRBOX_Calibra_15.ResumeLayout(False)
        Me.GRBOX_Calibra_15.PerformLayout()
        Me.GRBOX_Calibra_14.ResumeLayout(False)
        Me.GRBOX_Calibra_14.PerformLayout()
        Me.GRBOX_Calibra_13.ResumeLayout(False)
        Me.GRBOX_Calibra_13.PerformLayout()
        Me.GRBOX_Calibra_12.ResumeLayout(False)
        Me.GRBOX_Calibra_12.PerformLayout()
        Me.GRBOX_Calibra_11.ResumeLayout(False)
        Me.GRBOX_Calibra_11.PerformLayout()
        Me.GRBOX_Calibra_10.ResumeLayout(False)
        Me.GRBOX_Calibra_10.PerformLayout()
        Me.GRBOX_Calibra_9.ResumeLayout(False)
        Me.GRBOX_Calibra_9.PerformLayout()
        Me.GRBOX_Calibra_8.ResumeLayout(False)
        Me.GRBOX_Calibra_8.PerformLayout()
        Me.GRBOX_Calibra_7.ResumeLayout(False)
        Me.GRBOX_Calibra_7.PerformLayout()
        Me.GRBOX_Calibra_6.ResumeLayout(False)
        Me.GRBOX_Calibra_6.PerformLayout()
        Me.GRBOX_Calibra_5.ResumeLayout(False)
        Me.GRBOX_Calibra_5.PerformLayout()
        Me.GRBOX_Calibra_4.ResumeLayout(False)
        Me.GRBOX_Calibra_4.PerformLayout()
        Me.GRBOX_Calibra_3.ResumeLayout(False)
        Me.GRBOX_Calibra_3.PerformLayout()
        Me.GRBOX_Calibra_2.ResumeLayout(False)
        Me.GRBOX_Calibra_2.PerformLayout()
        Me.GRBOX_Calibra_1.ResumeLayout(False)
        Me.GRBOX_Calibra_1.PerformLayout()
        Me.GRBOX_Calibra_0.ResumeLayout(False)
        Me.GRBOX_Calibra_0.PerformLayout()
        Me.TBCON_Calibracao.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TOOL_Salva As ToolStripMenuItem
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents TIMER_IHM_Calibra As Timer
    Friend WithEvents LBL_300 As Label
    Friend WithEvents TXT_300 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_0 As Button
    Friend WithEvents LBL_301 As Label
    Friend WithEvents TXT_301 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_0 As Button
    Friend WithEvents LBL_302 As Label
    Friend WithEvents TXT_302 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_0 As Button
    Friend WithEvents LBL_303 As Label
    Friend WithEvents TXT_303 As TextBox
    Friend WithEvents LBL_304 As Label
    Friend WithEvents TXT_304 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_0 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_0 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_0 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_0 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_0 As Label
    Friend WithEvents GRBOX_Calibra_0 As GroupBox
    Friend WithEvents LBL_305 As Label
    Friend WithEvents TXT_305 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_1 As Button
    Friend WithEvents LBL_306 As Label
    Friend WithEvents TXT_306 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_1 As Button
    Friend WithEvents LBL_307 As Label
    Friend WithEvents TXT_307 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_1 As Button
    Friend WithEvents LBL_308 As Label
    Friend WithEvents TXT_308 As TextBox
    Friend WithEvents LBL_309 As Label
    Friend WithEvents TXT_309 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_1 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_1 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_1 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_1 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_1 As Label
    Friend WithEvents GRBOX_Calibra_1 As GroupBox
    Friend WithEvents LBL_310 As Label
    Friend WithEvents TXT_310 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_2 As Button
    Friend WithEvents LBL_311 As Label
    Friend WithEvents TXT_311 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_2 As Button
    Friend WithEvents LBL_312 As Label
    Friend WithEvents TXT_312 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_2 As Button
    Friend WithEvents LBL_313 As Label
    Friend WithEvents TXT_313 As TextBox
    Friend WithEvents LBL_314 As Label
    Friend WithEvents TXT_314 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_2 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_2 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_2 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_2 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_2 As Label
    Friend WithEvents GRBOX_Calibra_2 As GroupBox
    Friend WithEvents LBL_315 As Label
    Friend WithEvents TXT_315 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_3 As Button
    Friend WithEvents LBL_316 As Label
    Friend WithEvents TXT_316 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_3 As Button
    Friend WithEvents LBL_317 As Label
    Friend WithEvents TXT_317 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_3 As Button
    Friend WithEvents LBL_318 As Label
    Friend WithEvents TXT_318 As TextBox
    Friend WithEvents LBL_319 As Label
    Friend WithEvents TXT_319 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_3 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_3 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_3 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_3 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_3 As Label
    Friend WithEvents GRBOX_Calibra_3 As GroupBox
    Friend WithEvents LBL_320 As Label
    Friend WithEvents TXT_320 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_4 As Button
    Friend WithEvents LBL_321 As Label
    Friend WithEvents TXT_321 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_4 As Button
    Friend WithEvents LBL_322 As Label
    Friend WithEvents TXT_322 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_4 As Button
    Friend WithEvents LBL_323 As Label
    Friend WithEvents TXT_323 As TextBox
    Friend WithEvents LBL_324 As Label
    Friend WithEvents TXT_324 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_4 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_4 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_4 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_4 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_4 As Label
    Friend WithEvents GRBOX_Calibra_4 As GroupBox
    Friend WithEvents LBL_325 As Label
    Friend WithEvents TXT_325 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_5 As Button
    Friend WithEvents LBL_326 As Label
    Friend WithEvents TXT_326 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_5 As Button
    Friend WithEvents LBL_327 As Label
    Friend WithEvents TXT_327 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_5 As Button
    Friend WithEvents LBL_328 As Label
    Friend WithEvents TXT_328 As TextBox
    Friend WithEvents LBL_329 As Label
    Friend WithEvents TXT_329 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_5 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_5 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_5 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_5 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_5 As Label
    Friend WithEvents GRBOX_Calibra_5 As GroupBox
    Friend WithEvents LBL_330 As Label
    Friend WithEvents TXT_330 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_6 As Button
    Friend WithEvents LBL_331 As Label
    Friend WithEvents TXT_331 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_6 As Button
    Friend WithEvents LBL_332 As Label
    Friend WithEvents TXT_332 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_6 As Button
    Friend WithEvents LBL_333 As Label
    Friend WithEvents TXT_333 As TextBox
    Friend WithEvents LBL_334 As Label
    Friend WithEvents TXT_334 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_6 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_6 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_6 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_6 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_6 As Label
    Friend WithEvents GRBOX_Calibra_6 As GroupBox
    Friend WithEvents LBL_335 As Label
    Friend WithEvents TXT_335 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_7 As Button
    Friend WithEvents LBL_336 As Label
    Friend WithEvents TXT_336 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_7 As Button
    Friend WithEvents LBL_337 As Label
    Friend WithEvents TXT_337 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_7 As Button
    Friend WithEvents LBL_338 As Label
    Friend WithEvents TXT_338 As TextBox
    Friend WithEvents LBL_339 As Label
    Friend WithEvents TXT_339 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_7 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_7 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_7 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_7 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_7 As Label
    Friend WithEvents GRBOX_Calibra_7 As GroupBox
    Friend WithEvents LBL_340 As Label
    Friend WithEvents TXT_340 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_8 As Button
    Friend WithEvents LBL_341 As Label
    Friend WithEvents TXT_341 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_8 As Button
    Friend WithEvents LBL_342 As Label
    Friend WithEvents TXT_342 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_8 As Button
    Friend WithEvents LBL_343 As Label
    Friend WithEvents TXT_343 As TextBox
    Friend WithEvents LBL_344 As Label
    Friend WithEvents TXT_344 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_8 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_8 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_8 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_8 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_8 As Label
    Friend WithEvents GRBOX_Calibra_8 As GroupBox
    Friend WithEvents LBL_345 As Label
    Friend WithEvents TXT_345 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_9 As Button
    Friend WithEvents LBL_346 As Label
    Friend WithEvents TXT_346 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_9 As Button
    Friend WithEvents LBL_347 As Label
    Friend WithEvents TXT_347 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_9 As Button
    Friend WithEvents LBL_348 As Label
    Friend WithEvents TXT_348 As TextBox
    Friend WithEvents LBL_349 As Label
    Friend WithEvents TXT_349 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_9 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_9 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_9 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_9 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_9 As Label
    Friend WithEvents GRBOX_Calibra_9 As GroupBox
    Friend WithEvents LBL_350 As Label
    Friend WithEvents TXT_350 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_10 As Button
    Friend WithEvents LBL_351 As Label
    Friend WithEvents TXT_351 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_10 As Button
    Friend WithEvents LBL_352 As Label
    Friend WithEvents TXT_352 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_10 As Button
    Friend WithEvents LBL_353 As Label
    Friend WithEvents TXT_353 As TextBox
    Friend WithEvents LBL_354 As Label
    Friend WithEvents TXT_354 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_10 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_10 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_10 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_10 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_10 As Label
    Friend WithEvents GRBOX_Calibra_10 As GroupBox
    Friend WithEvents LBL_355 As Label
    Friend WithEvents TXT_355 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_11 As Button
    Friend WithEvents LBL_356 As Label
    Friend WithEvents TXT_356 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_11 As Button
    Friend WithEvents LBL_357 As Label
    Friend WithEvents TXT_357 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_11 As Button
    Friend WithEvents LBL_358 As Label
    Friend WithEvents TXT_358 As TextBox
    Friend WithEvents LBL_359 As Label
    Friend WithEvents TXT_359 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_11 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_11 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_11 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_11 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_11 As Label
    Friend WithEvents GRBOX_Calibra_11 As GroupBox
    Friend WithEvents LBL_360 As Label
    Friend WithEvents TXT_360 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_12 As Button
    Friend WithEvents LBL_361 As Label
    Friend WithEvents TXT_361 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_12 As Button
    Friend WithEvents LBL_362 As Label
    Friend WithEvents TXT_362 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_12 As Button
    Friend WithEvents LBL_363 As Label
    Friend WithEvents TXT_363 As TextBox
    Friend WithEvents LBL_364 As Label
    Friend WithEvents TXT_364 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_12 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_12 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_12 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_12 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_12 As Label
    Friend WithEvents GRBOX_Calibra_12 As GroupBox
    Friend WithEvents LBL_365 As Label
    Friend WithEvents TXT_365 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_13 As Button
    Friend WithEvents LBL_366 As Label
    Friend WithEvents TXT_366 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_13 As Button
    Friend WithEvents LBL_367 As Label
    Friend WithEvents TXT_367 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_13 As Button
    Friend WithEvents LBL_368 As Label
    Friend WithEvents TXT_368 As TextBox
    Friend WithEvents LBL_369 As Label
    Friend WithEvents TXT_369 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_13 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_13 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_13 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_13 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_13 As Label
    Friend WithEvents GRBOX_Calibra_13 As GroupBox
    Friend WithEvents LBL_370 As Label
    Friend WithEvents TXT_370 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_14 As Button
    Friend WithEvents LBL_371 As Label
    Friend WithEvents TXT_371 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_14 As Button
    Friend WithEvents LBL_372 As Label
    Friend WithEvents TXT_372 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_14 As Button
    Friend WithEvents LBL_373 As Label
    Friend WithEvents TXT_373 As TextBox
    Friend WithEvents LBL_374 As Label
    Friend WithEvents TXT_374 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_14 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_14 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_14 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_14 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_14 As Label
    Friend WithEvents GRBOX_Calibra_14 As GroupBox
    Friend WithEvents LBL_375 As Label
    Friend WithEvents TXT_375 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_15 As Button
    Friend WithEvents LBL_376 As Label
    Friend WithEvents TXT_376 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_15 As Button
    Friend WithEvents LBL_377 As Label
    Friend WithEvents TXT_377 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_15 As Button
    Friend WithEvents LBL_378 As Label
    Friend WithEvents TXT_378 As TextBox
    Friend WithEvents LBL_379 As Label
    Friend WithEvents TXT_379 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_15 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_15 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_15 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_15 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_15 As Label
    Friend WithEvents GRBOX_Calibra_15 As GroupBox
    Friend WithEvents LBL_380 As Label
    Friend WithEvents TXT_380 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_16 As Button
    Friend WithEvents LBL_381 As Label
    Friend WithEvents TXT_381 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_16 As Button
    Friend WithEvents LBL_382 As Label
    Friend WithEvents TXT_382 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_16 As Button
    Friend WithEvents LBL_383 As Label
    Friend WithEvents TXT_383 As TextBox
    Friend WithEvents LBL_384 As Label
    Friend WithEvents TXT_384 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_16 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_16 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_16 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_16 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_16 As Label
    Friend WithEvents GRBOX_Calibra_16 As GroupBox
    Friend WithEvents LBL_385 As Label
    Friend WithEvents TXT_385 As TextBox
    Friend WithEvents BTN_Copia_N_Maior_Calibra_17 As Button
    Friend WithEvents LBL_386 As Label
    Friend WithEvents TXT_386 As TextBox
    Friend WithEvents BTN_Copia_Numero_Meio_Calibra_17 As Button
    Friend WithEvents LBL_387 As Label
    Friend WithEvents TXT_387 As TextBox
    Friend WithEvents BTN_Copia_N_Menor_Calibra_17 As Button
    Friend WithEvents LBL_388 As Label
    Friend WithEvents TXT_388 As TextBox
    Friend WithEvents LBL_389 As Label
    Friend WithEvents TXT_389 As TextBox
    Friend WithEvents LBL_Texto_Numero_Atual_Calibra_17 As Label
    Friend WithEvents LBL_Numero_Atual_Calibra_17 As Label
    Friend WithEvents LBL_Texto_Val_Atual_Calibra_17 As Label
    Friend WithEvents LBL_Val_Atual_Calibra_17 As Label
    Friend WithEvents LBL_Info_N_Maior_Calibra_17 As Label
    Friend WithEvents GRBOX_Calibra_17 As GroupBox
    Friend WithEvents LBL_390 As Label
    Friend WithEvents TXT_390 As TextBox
    Friend WithEvents LBL_391 As Label
    Friend WithEvents TXT_391 As TextBox
    Friend WithEvents LBL_392 As Label
    Friend WithEvents TXT_392 As TextBox
    Friend WithEvents LBL_393 As Label
    Friend WithEvents TXT_393 As TextBox
    Friend WithEvents LBL_394 As Label
    Friend WithEvents TXT_394 As TextBox
    Friend WithEvents LBL_395 As Label
    Friend WithEvents TXT_395 As TextBox
    Friend WithEvents LBL_396 As Label
    Friend WithEvents TXT_396 As TextBox
    Friend WithEvents LBL_397 As Label
    Friend WithEvents TXT_397 As TextBox
    Friend WithEvents LBL_398 As Label
    Friend WithEvents TXT_398 As TextBox
    Friend WithEvents LBL_399 As Label
    Friend WithEvents TXT_399 As TextBox
    Friend WithEvents LBL_400 As Label
    Friend WithEvents TXT_400 As TextBox
    Friend WithEvents TAB_1 As TabPage
    Friend WithEvents TAB_2 As TabPage
    Friend WithEvents TAB_3 As TabPage
    Friend WithEvents TAB_4 As TabPage
    Friend WithEvents TBCON_Calibracao As TabControl
End Class
