<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PROCURAR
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
        Me.cboProcurar = New System.Windows.Forms.ComboBox()
        Me.btnProcurar = New System.Windows.Forms.Button()
        Me.txtCriterio = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnFechar = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cboProcurar
        '
        Me.cboProcurar.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProcurar.FormattingEnabled = True
        Me.cboProcurar.Items.AddRange(New Object() {"Nome", "Endereco"})
        Me.cboProcurar.Location = New System.Drawing.Point(151, 12)
        Me.cboProcurar.Name = "cboProcurar"
        Me.cboProcurar.Size = New System.Drawing.Size(235, 21)
        Me.cboProcurar.TabIndex = 15
        '
        'btnProcurar
        '
        Me.btnProcurar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.btnProcurar.Location = New System.Drawing.Point(296, 73)
        Me.btnProcurar.Name = "btnProcurar"
        Me.btnProcurar.Size = New System.Drawing.Size(90, 24)
        Me.btnProcurar.TabIndex = 14
        Me.btnProcurar.Text = "PROCURAR"
        Me.btnProcurar.UseVisualStyleBackColor = True
        '
        'txtCriterio
        '
        Me.txtCriterio.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCriterio.Location = New System.Drawing.Point(151, 45)
        Me.txtCriterio.Name = "txtCriterio"
        Me.txtCriterio.Size = New System.Drawing.Size(235, 22)
        Me.txtCriterio.TabIndex = 13
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(27, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 14)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "INFORME O CRITÉRIO"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 14)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "PROCURAR POR"
        '
        'btnFechar
        '
        Me.btnFechar.Location = New System.Drawing.Point(151, 73)
        Me.btnFechar.Name = "btnFechar"
        Me.btnFechar.Size = New System.Drawing.Size(75, 23)
        Me.btnFechar.TabIndex = 16
        Me.btnFechar.Text = "FECHAR"
        Me.btnFechar.UseVisualStyleBackColor = True
        '
        'PROCURAR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(407, 108)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnFechar)
        Me.Controls.Add(Me.cboProcurar)
        Me.Controls.Add(Me.btnProcurar)
        Me.Controls.Add(Me.txtCriterio)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "PROCURAR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PROCURAR"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboProcurar As System.Windows.Forms.ComboBox
    Friend WithEvents btnProcurar As System.Windows.Forms.Button
    Friend WithEvents txtCriterio As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnFechar As System.Windows.Forms.Button
End Class
