<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Home
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_Home))
        Me.BTN_LogIn = New System.Windows.Forms.Button()
        Me.BTN_ED = New System.Windows.Forms.Button()
        Me.BTN_EA = New System.Windows.Forms.Button()
        Me.BTN_SD = New System.Windows.Forms.Button()
        Me.BTN_SA = New System.Windows.Forms.Button()
        Me.BTN_Provisorio = New System.Windows.Forms.Button()
        Me.TIMER_Scan = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'BTN_LogIn
        '
        Me.BTN_LogIn.Location = New System.Drawing.Point(12, 12)
        Me.BTN_LogIn.Name = "BTN_LogIn"
        Me.BTN_LogIn.Size = New System.Drawing.Size(119, 59)
        Me.BTN_LogIn.TabIndex = 0
        Me.BTN_LogIn.Text = "LogIn"
        Me.BTN_LogIn.UseVisualStyleBackColor = True
        '
        'BTN_ED
        '
        Me.BTN_ED.Location = New System.Drawing.Point(137, 12)
        Me.BTN_ED.Name = "BTN_ED"
        Me.BTN_ED.Size = New System.Drawing.Size(119, 59)
        Me.BTN_ED.TabIndex = 1
        Me.BTN_ED.Text = "ED"
        Me.BTN_ED.UseVisualStyleBackColor = True
        '
        'BTN_EA
        '
        Me.BTN_EA.Location = New System.Drawing.Point(262, 12)
        Me.BTN_EA.Name = "BTN_EA"
        Me.BTN_EA.Size = New System.Drawing.Size(119, 59)
        Me.BTN_EA.TabIndex = 2
        Me.BTN_EA.Text = "EA"
        Me.BTN_EA.UseVisualStyleBackColor = True
        '
        'BTN_SD
        '
        Me.BTN_SD.Location = New System.Drawing.Point(387, 12)
        Me.BTN_SD.Name = "BTN_SD"
        Me.BTN_SD.Size = New System.Drawing.Size(119, 59)
        Me.BTN_SD.TabIndex = 3
        Me.BTN_SD.Text = "SD"
        Me.BTN_SD.UseVisualStyleBackColor = True
        '
        'BTN_SA
        '
        Me.BTN_SA.Location = New System.Drawing.Point(512, 12)
        Me.BTN_SA.Name = "BTN_SA"
        Me.BTN_SA.Size = New System.Drawing.Size(119, 59)
        Me.BTN_SA.TabIndex = 4
        Me.BTN_SA.Text = "SA"
        Me.BTN_SA.UseVisualStyleBackColor = True
        '
        'BTN_Provisorio
        '
        Me.BTN_Provisorio.Location = New System.Drawing.Point(137, 93)
        Me.BTN_Provisorio.Name = "BTN_Provisorio"
        Me.BTN_Provisorio.Size = New System.Drawing.Size(119, 59)
        Me.BTN_Provisorio.TabIndex = 6
        Me.BTN_Provisorio.Text = "provisorio"
        Me.BTN_Provisorio.UseVisualStyleBackColor = True
        '
        'TIMER_Scan
        '
        Me.TIMER_Scan.Interval = 200
        '
        'FRM_Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.BTN_Provisorio)
        Me.Controls.Add(Me.BTN_SA)
        Me.Controls.Add(Me.BTN_SD)
        Me.Controls.Add(Me.BTN_EA)
        Me.Controls.Add(Me.BTN_ED)
        Me.Controls.Add(Me.BTN_LogIn)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FRM_Home"
        Me.Text = "HOME"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents BTN_LogIn As Button
    Friend WithEvents BTN_ED As Button
    Friend WithEvents BTN_EA As Button
    Friend WithEvents BTN_SD As Button
    Friend WithEvents BTN_SA As Button
    Friend WithEvents BTN_Provisorio As Button
    Friend WithEvents TIMER_Scan As Timer
End Class
