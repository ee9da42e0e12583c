<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.one = New System.Windows.Forms.TextBox
        Me.two = New System.Windows.Forms.TextBox
        Me.three = New System.Windows.Forms.TextBox
        Me.answer = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "One"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(36, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Two"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(37, 129)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Three"
        '
        'one
        '
        Me.one.Location = New System.Drawing.Point(99, 37)
        Me.one.Name = "one"
        Me.one.Size = New System.Drawing.Size(100, 20)
        Me.one.TabIndex = 3
        '
        'two
        '
        Me.two.Location = New System.Drawing.Point(99, 81)
        Me.two.Name = "two"
        Me.two.Size = New System.Drawing.Size(100, 20)
        Me.two.TabIndex = 4
        '
        'three
        '
        Me.three.Location = New System.Drawing.Point(99, 126)
        Me.three.Name = "three"
        Me.three.Size = New System.Drawing.Size(100, 20)
        Me.three.TabIndex = 5
        '
        'answer
        '
        Me.answer.AutoSize = True
        Me.answer.Location = New System.Drawing.Point(99, 198)
        Me.answer.Name = "answer"
        Me.answer.Size = New System.Drawing.Size(75, 13)
        Me.answer.TabIndex = 6
        Me.answer.Text = "No answer yet"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(37, 198)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Answer"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(239, 256)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.answer)
        Me.Controls.Add(Me.three)
        Me.Controls.Add(Me.two)
        Me.Controls.Add(Me.one)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Average Three Numbers"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents one As System.Windows.Forms.TextBox
    Friend WithEvents two As System.Windows.Forms.TextBox
    Friend WithEvents three As System.Windows.Forms.TextBox
    Friend WithEvents answer As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label

End Class
