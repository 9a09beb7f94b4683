<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ThreeCalendar
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.mcAfter = New System.Windows.Forms.MonthCalendar
        Me.mcCurrent = New System.Windows.Forms.MonthCalendar
        Me.mcBefore = New System.Windows.Forms.MonthCalendar
        Me.SuspendLayout()
        '
        'mcAfter
        '
        Me.mcAfter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.mcAfter.Location = New System.Drawing.Point(0, 53)
        Me.mcAfter.Name = "mcAfter"
        Me.mcAfter.TabIndex = 5
        Me.mcAfter.TodayDate = Date.Today
        '
        'mcCurrent
        '
        Me.mcCurrent.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.mcCurrent.Location = New System.Drawing.Point(0, 208)
        Me.mcCurrent.Name = "mcCurrent"
        Me.mcCurrent.TabIndex = 4
        '
        'mcBefore
        '
        Me.mcBefore.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.mcBefore.Location = New System.Drawing.Point(0, 363)
        Me.mcBefore.MaxSelectionCount = 1
        Me.mcBefore.Name = "mcBefore"
        Me.mcBefore.TabIndex = 3
        '
        'ThreeCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.mcAfter)
        Me.Controls.Add(Me.mcCurrent)
        Me.Controls.Add(Me.mcBefore)
        Me.Name = "ThreeCalendar"
        Me.Size = New System.Drawing.Size(183, 518)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents mcAfter As System.Windows.Forms.MonthCalendar
    Friend WithEvents mcCurrent As System.Windows.Forms.MonthCalendar
    Friend WithEvents mcBefore As System.Windows.Forms.MonthCalendar

End Class
