<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.lblCGM = New System.Windows.Forms.Label()
        Me.lblText = New System.Windows.Forms.Label()
        Me.lblZiel = New System.Windows.Forms.Label()
        Me.lblGrund = New System.Windows.Forms.Label()
        Me.lblAnamnese = New System.Windows.Forms.Label()
        Me.lblPatDat = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblCGM
        '
        Me.lblCGM.AutoSize = True
        Me.lblCGM.BackColor = System.Drawing.Color.Transparent
        Me.lblCGM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCGM.ForeColor = System.Drawing.Color.Gray
        Me.lblCGM.Location = New System.Drawing.Point(28, 324)
        Me.lblCGM.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblCGM.Name = "lblCGM"
        Me.lblCGM.Size = New System.Drawing.Size(155, 29)
        Me.lblCGM.TabIndex = 28
        Me.lblCGM.Text = "CGM-System"
        '
        'lblText
        '
        Me.lblText.AutoSize = True
        Me.lblText.BackColor = System.Drawing.Color.Transparent
        Me.lblText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblText.ForeColor = System.Drawing.Color.Gray
        Me.lblText.Location = New System.Drawing.Point(28, 440)
        Me.lblText.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(160, 29)
        Me.lblText.TabIndex = 27
        Me.lblText.Text = "erstellter Text"
        '
        'lblZiel
        '
        Me.lblZiel.AutoSize = True
        Me.lblZiel.BackColor = System.Drawing.Color.Transparent
        Me.lblZiel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblZiel.ForeColor = System.Drawing.Color.Gray
        Me.lblZiel.Location = New System.Drawing.Point(28, 411)
        Me.lblZiel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblZiel.Name = "lblZiel"
        Me.lblZiel.Size = New System.Drawing.Size(205, 29)
        Me.lblZiel.TabIndex = 26
        Me.lblZiel.Text = "Behandlungsziele"
        '
        'lblGrund
        '
        Me.lblGrund.AutoSize = True
        Me.lblGrund.BackColor = System.Drawing.Color.Transparent
        Me.lblGrund.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGrund.ForeColor = System.Drawing.Color.Gray
        Me.lblGrund.Location = New System.Drawing.Point(28, 382)
        Me.lblGrund.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblGrund.Name = "lblGrund"
        Me.lblGrund.Size = New System.Drawing.Size(145, 29)
        Me.lblGrund.TabIndex = 25
        Me.lblGrund.Text = "Begründung"
        '
        'lblAnamnese
        '
        Me.lblAnamnese.AutoSize = True
        Me.lblAnamnese.BackColor = System.Drawing.Color.Transparent
        Me.lblAnamnese.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnamnese.ForeColor = System.Drawing.Color.Gray
        Me.lblAnamnese.Location = New System.Drawing.Point(28, 353)
        Me.lblAnamnese.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblAnamnese.Name = "lblAnamnese"
        Me.lblAnamnese.Size = New System.Drawing.Size(127, 29)
        Me.lblAnamnese.TabIndex = 24
        Me.lblAnamnese.Text = "Anamnese"
        '
        'lblPatDat
        '
        Me.lblPatDat.AutoSize = True
        Me.lblPatDat.BackColor = System.Drawing.Color.Transparent
        Me.lblPatDat.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatDat.ForeColor = System.Drawing.Color.Gray
        Me.lblPatDat.Location = New System.Drawing.Point(28, 295)
        Me.lblPatDat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPatDat.Name = "lblPatDat"
        Me.lblPatDat.Size = New System.Drawing.Size(185, 29)
        Me.lblPatDat.TabIndex = 23
        Me.lblPatDat.Text = "Patienten-Daten"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(33, 88)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(176, 56)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "Neuen CGM-Antrag erstellen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(254, 600)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.lblCGM)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.lblZiel)
        Me.Controls.Add(Me.lblGrund)
        Me.Controls.Add(Me.lblAnamnese)
        Me.Controls.Add(Me.lblPatDat)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCGM As System.Windows.Forms.Label
    Friend WithEvents lblText As System.Windows.Forms.Label
    Friend WithEvents lblZiel As System.Windows.Forms.Label
    Friend WithEvents lblGrund As System.Windows.Forms.Label
    Friend WithEvents lblAnamnese As System.Windows.Forms.Label
    Friend WithEvents lblPatDat As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
