<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewKindofCalculator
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
        Me.btnBasic = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnBasic
        '
        Me.btnBasic.BackColor = System.Drawing.Color.Silver
        Me.btnBasic.Location = New System.Drawing.Point(125, 12)
        Me.btnBasic.Name = "btnBasic"
        Me.btnBasic.Size = New System.Drawing.Size(113, 23)
        Me.btnBasic.TabIndex = 0
        Me.btnBasic.TabStop = False
        Me.btnBasic.Text = "Basic Calculator"
        Me.btnBasic.UseVisualStyleBackColor = False
        '
        'NewKindofCalculator
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(754, 434)
        Me.Controls.Add(Me.btnBasic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "NewKindofCalculator"
        Me.Text = "New Equation Calculator   Equation Calculator View  Ver 2.1.0.1"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnBasic As System.Windows.Forms.Button
End Class
