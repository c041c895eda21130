<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LayOutSelector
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
        Me.lbLayouts = New System.Windows.Forms.ListBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbLayouts
        '
        Me.lbLayouts.Location = New System.Drawing.Point(12, 12)
        Me.lbLayouts.Name = "lbLayouts"
        Me.lbLayouts.Size = New System.Drawing.Size(160, 95)
        Me.lbLayouts.TabIndex = 0
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(97, 117)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "OK"
        '
        'LayOutSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(184, 152)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lbLayouts)
        Me.Name = "LayOutSelector"
        Me.Text = "LayoutSelector"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbLayouts As System.Windows.Forms.ListBox
    Friend WithEvents btnOK As System.Windows.Forms.Button

End Class
