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
        Me.H = New System.Windows.Forms.NumericUpDown
        Me.N = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.MSB = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LSB = New System.Windows.Forms.Label
        CType(Me.H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'H
        '
        Me.H.Hexadecimal = True
        Me.H.Location = New System.Drawing.Point(23, 33)
        Me.H.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.H.Name = "H"
        Me.H.Size = New System.Drawing.Size(55, 20)
        Me.H.TabIndex = 0
        Me.H.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'N
        '
        Me.N.Location = New System.Drawing.Point(176, 33)
        Me.N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.N.Name = "N"
        Me.N.Size = New System.Drawing.Size(60, 20)
        Me.N.TabIndex = 1
        Me.N.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Hexadecimální 0 až FF"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(146, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Dekadické  0 až 255"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(97, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "<<<  >>>"
        '
        'MSB
        '
        Me.MSB.AutoSize = True
        Me.MSB.Location = New System.Drawing.Point(181, 77)
        Me.MSB.Name = "MSB"
        Me.MSB.Size = New System.Drawing.Size(58, 13)
        Me.MSB.TabIndex = 5
        Me.MSB.Text = "0000 0000"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(146, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "vlevo:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "MSB je vpravo:"
        '
        'LSB
        '
        Me.LSB.AutoSize = True
        Me.LSB.Location = New System.Drawing.Point(85, 77)
        Me.LSB.Name = "LSB"
        Me.LSB.Size = New System.Drawing.Size(58, 13)
        Me.LSB.TabIndex = 9
        Me.LSB.Text = "0000 0000"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(258, 98)
        Me.Controls.Add(Me.LSB)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.MSB)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.N)
        Me.Controls.Add(Me.H)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "HEX to DEC ok!ufc"
        CType(Me.H, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents H As System.Windows.Forms.NumericUpDown
    Friend WithEvents N As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents MSB As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LSB As System.Windows.Forms.Label

End Class
