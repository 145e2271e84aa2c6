<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EULA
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.rbAccept = New System.Windows.Forms.RadioButton()
        Me.rbDecline = New System.Windows.Forms.RadioButton()
        Me.rtbEULA = New System.Windows.Forms.RichTextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(322, 37)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Silver Stock Tracker"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(148, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(244, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "End User License Agreement"
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.ForeColor = System.Drawing.Color.Blue
        Me.btnNext.Location = New System.Drawing.Point(380, 451)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 4
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.ForeColor = System.Drawing.Color.Blue
        Me.btnCancel.Location = New System.Drawing.Point(299, 451)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'rbAccept
        '
        Me.rbAccept.AutoSize = True
        Me.rbAccept.ForeColor = System.Drawing.Color.Blue
        Me.rbAccept.Location = New System.Drawing.Point(75, 433)
        Me.rbAccept.Name = "rbAccept"
        Me.rbAccept.Size = New System.Drawing.Size(59, 17)
        Me.rbAccept.TabIndex = 6
        Me.rbAccept.Text = "Accept"
        Me.rbAccept.UseVisualStyleBackColor = True
        '
        'rbDecline
        '
        Me.rbDecline.AutoSize = True
        Me.rbDecline.Checked = True
        Me.rbDecline.ForeColor = System.Drawing.Color.Blue
        Me.rbDecline.Location = New System.Drawing.Point(75, 456)
        Me.rbDecline.Name = "rbDecline"
        Me.rbDecline.Size = New System.Drawing.Size(61, 17)
        Me.rbDecline.TabIndex = 7
        Me.rbDecline.TabStop = True
        Me.rbDecline.Text = "Decline"
        Me.rbDecline.UseVisualStyleBackColor = True
        '
        'rtbEULA
        '
        Me.rtbEULA.Location = New System.Drawing.Point(75, 126)
        Me.rtbEULA.Name = "rtbEULA"
        Me.rtbEULA.ReadOnly = True
        Me.rtbEULA.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.ForcedVertical
        Me.rtbEULA.Size = New System.Drawing.Size(380, 289)
        Me.rtbEULA.TabIndex = 9
        Me.rtbEULA.Text = ""
        '
        'EULA
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(542, 516)
        Me.Controls.Add(Me.rtbEULA)
        Me.Controls.Add(Me.rbDecline)
        Me.Controls.Add(Me.rbAccept)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.ForeColor = System.Drawing.Color.Blue
        Me.Name = "EULA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "End User License Agreement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents rbAccept As System.Windows.Forms.RadioButton
    Friend WithEvents rbDecline As System.Windows.Forms.RadioButton
    Friend WithEvents rtbEULA As System.Windows.Forms.RichTextBox

End Class
