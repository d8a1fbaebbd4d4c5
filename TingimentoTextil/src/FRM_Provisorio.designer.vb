<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_Provisorio
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Grbox_Alarmes = New System.Windows.Forms.GroupBox()
        Me.Txt_Alarmes = New System.Windows.Forms.TextBox()
        Me.BTN_Alarme = New System.Windows.Forms.Button()
        Me.Grbox_Alarmes.SuspendLayout()
        Me.SuspendLayout()
        '
        'Grbox_Alarmes
        '
        Me.Grbox_Alarmes.Controls.Add(Me.Txt_Alarmes)
        Me.Grbox_Alarmes.Controls.Add(Me.BTN_Alarme)
        Me.Grbox_Alarmes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Grbox_Alarmes.ForeColor = System.Drawing.Color.Black
        Me.Grbox_Alarmes.Location = New System.Drawing.Point(295, 340)
        Me.Grbox_Alarmes.Name = "Grbox_Alarmes"
        Me.Grbox_Alarmes.Size = New System.Drawing.Size(454, 77)
        Me.Grbox_Alarmes.TabIndex = 1021
        Me.Grbox_Alarmes.TabStop = False
        Me.Grbox_Alarmes.Text = "Alarmes"
        '
        'Txt_Alarmes
        '
        Me.Txt_Alarmes.BackColor = System.Drawing.Color.White
        Me.Txt_Alarmes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_Alarmes.ForeColor = System.Drawing.Color.Red
        Me.Txt_Alarmes.Location = New System.Drawing.Point(66, 16)
        Me.Txt_Alarmes.Multiline = True
        Me.Txt_Alarmes.Name = "Txt_Alarmes"
        Me.Txt_Alarmes.ReadOnly = True
        Me.Txt_Alarmes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_Alarmes.Size = New System.Drawing.Size(382, 56)
        Me.Txt_Alarmes.TabIndex = 1031
        '
        'BTN_Alarme
        '
        Me.BTN_Alarme.BackColor = System.Drawing.Color.Silver
        Me.BTN_Alarme.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTN_Alarme.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_Alarme.ForeColor = System.Drawing.Color.Black
        Me.BTN_Alarme.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTN_Alarme.Location = New System.Drawing.Point(2, 16)
        Me.BTN_Alarme.Name = "BTN_Alarme"
        Me.BTN_Alarme.Size = New System.Drawing.Size(64, 56)
        Me.BTN_Alarme.TabIndex = 41
        Me.BTN_Alarme.Text = "Alarme / Cala Buzina"
        Me.BTN_Alarme.UseVisualStyleBackColor = False
        '
        'FRM_Provisorio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1045, 756)
        Me.Controls.Add(Me.Grbox_Alarmes)
        Me.Name = "FRM_Provisorio"
        Me.Text = "FRM_Provisorio"
        Me.Grbox_Alarmes.ResumeLayout(False)
        Me.Grbox_Alarmes.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Grbox_Alarmes As GroupBox
    Friend WithEvents Txt_Alarmes As TextBox
    Public WithEvents BTN_Alarme As Button
End Class
