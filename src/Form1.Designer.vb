<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtIndicator = New System.Windows.Forms.TextBox()
        Me.numLength = New System.Windows.Forms.NumericUpDown()
        Me.txtOutput = New System.Windows.Forms.TextBox()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cmbSide = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkLineByLine = New System.Windows.Forms.CheckBox()
        CType(Me.numLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(478, 549)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 20)
        Me.Label1.TabIndex = 48
        Me.Label1.Text = "Indicator:"
        '
        'txtIndicator
        '
        Me.txtIndicator.Location = New System.Drawing.Point(583, 544)
        Me.txtIndicator.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtIndicator.Name = "txtIndicator"
        Me.txtIndicator.Size = New System.Drawing.Size(313, 27)
        Me.txtIndicator.TabIndex = 47
        '
        'numLength
        '
        Me.numLength.Location = New System.Drawing.Point(162, 545)
        Me.numLength.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.numLength.Name = "numLength"
        Me.numLength.Size = New System.Drawing.Size(120, 27)
        Me.numLength.TabIndex = 44
        '
        'txtOutput
        '
        Me.txtOutput.Font = New System.Drawing.Font("Consolas", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOutput.Location = New System.Drawing.Point(468, 14)
        Me.txtOutput.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtOutput.Multiline = True
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.txtOutput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtOutput.Size = New System.Drawing.Size(450, 525)
        Me.txtOutput.TabIndex = 38
        '
        'txtInput
        '
        Me.txtInput.Font = New System.Drawing.Font("Consolas", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInput.Location = New System.Drawing.Point(12, 14)
        Me.txtInput.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txtInput.Multiline = True
        Me.txtInput.Name = "txtInput"
        Me.txtInput.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtInput.Size = New System.Drawing.Size(450, 525)
        Me.txtInput.TabIndex = 37
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 547)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 20)
        Me.Label4.TabIndex = 54
        Me.Label4.Text = "Max Characters:"
        '
        'cmbSide
        '
        Me.cmbSide.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSide.FormattingEnabled = True
        Me.cmbSide.Items.AddRange(New Object() {"Left", "Right"})
        Me.cmbSide.Location = New System.Drawing.Point(161, 580)
        Me.cmbSide.Name = "cmbSide"
        Me.cmbSide.Size = New System.Drawing.Size(121, 28)
        Me.cmbSide.TabIndex = 55
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(102, 583)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 20)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "Side:"
        '
        'chkLineByLine
        '
        Me.chkLineByLine.AutoSize = True
        Me.chkLineByLine.Location = New System.Drawing.Point(482, 582)
        Me.chkLineByLine.Name = "chkLineByLine"
        Me.chkLineByLine.Size = New System.Drawing.Size(139, 24)
        Me.chkLineByLine.TabIndex = 57
        Me.chkLineByLine.Text = "Line-by-line"
        Me.chkLineByLine.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(931, 641)
        Me.Controls.Add(Me.chkLineByLine)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmbSide)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtIndicator)
        Me.Controls.Add(Me.numLength)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.txtInput)
        Me.Font = New System.Drawing.Font("Consolas", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Text Truncater"
        CType(Me.numLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents txtIndicator As TextBox
    Friend WithEvents numLength As NumericUpDown
    Friend WithEvents txtOutput As TextBox
    Friend WithEvents txtInput As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents cmbSide As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents chkLineByLine As CheckBox
End Class
