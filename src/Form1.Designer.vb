<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.lblMDC = New System.Windows.Forms.Label()
        Me.txtMDC = New System.Windows.Forms.TextBox()
        Me.btnCalcularMDC = New System.Windows.Forms.Button()
        Me.label3 = New System.Windows.Forms.Label()
        Me.txtNumero2 = New System.Windows.Forms.TextBox()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.txtNumero1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'lblMDC
        '
        Me.lblMDC.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMDC.ForeColor = System.Drawing.Color.Blue
        Me.lblMDC.Location = New System.Drawing.Point(25, 242)
        Me.lblMDC.Name = "lblMDC"
        Me.lblMDC.Size = New System.Drawing.Size(429, 23)
        Me.lblMDC.TabIndex = 15
        Me.lblMDC.Text = "label4"
        Me.lblMDC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtMDC
        '
        Me.txtMDC.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMDC.Location = New System.Drawing.Point(186, 291)
        Me.txtMDC.Name = "txtMDC"
        Me.txtMDC.Size = New System.Drawing.Size(100, 38)
        Me.txtMDC.TabIndex = 14
        Me.txtMDC.Text = " "
        Me.txtMDC.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnCalcularMDC
        '
        Me.btnCalcularMDC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalcularMDC.Location = New System.Drawing.Point(22, 185)
        Me.btnCalcularMDC.Name = "btnCalcularMDC"
        Me.btnCalcularMDC.Size = New System.Drawing.Size(432, 44)
        Me.btnCalcularMDC.TabIndex = 13
        Me.btnCalcularMDC.Text = "Calcular MDC "
        Me.btnCalcularMDC.UseVisualStyleBackColor = True
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(20, 123)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(302, 25)
        Me.label3.TabIndex = 12
        Me.label3.Text = "Informe o segundo número inteiro"
        '
        'txtNumero2
        '
        Me.txtNumero2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero2.Location = New System.Drawing.Point(328, 120)
        Me.txtNumero2.Name = "txtNumero2"
        Me.txtNumero2.Size = New System.Drawing.Size(126, 30)
        Me.txtNumero2.TabIndex = 11
        Me.txtNumero2.Text = " "
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(20, 75)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(295, 25)
        Me.label2.TabIndex = 10
        Me.label2.Text = "Informe o primeiro número inteiro"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(17, 19)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(393, 25)
        Me.label1.TabIndex = 9
        Me.label1.Text = "Cálculo do maior divisor comum - MDC "
        '
        'txtNumero1
        '
        Me.txtNumero1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumero1.Location = New System.Drawing.Point(328, 72)
        Me.txtNumero1.Name = "txtNumero1"
        Me.txtNumero1.Size = New System.Drawing.Size(126, 30)
        Me.txtNumero1.TabIndex = 8
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 349)
        Me.Controls.Add(Me.lblMDC)
        Me.Controls.Add(Me.txtMDC)
        Me.Controls.Add(Me.btnCalcularMDC)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.txtNumero2)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.txtNumero1)
        Me.Name = "Form1"
        Me.Text = "Cálculo MDC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents lblMDC As System.Windows.Forms.Label
    Private WithEvents txtMDC As System.Windows.Forms.TextBox
    Private WithEvents btnCalcularMDC As System.Windows.Forms.Button
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents txtNumero2 As System.Windows.Forms.TextBox
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents txtNumero1 As System.Windows.Forms.TextBox

End Class
