<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents txtSQL As ICSharpCode.TextEditor.TextEditorControl
    Friend WithEvents btnRun As System.Windows.Forms.Button
    Friend WithEvents grdResults As System.Windows.Forms.DataGridView

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.txtSQL = New ICSharpCode.TextEditor.TextEditorControl
        Me.btnRun = New System.Windows.Forms.Button
        Me.grdResults = New System.Windows.Forms.DataGridView
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtSQL
        '
        Me.txtSQL.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtSQL.Name = "txtSQL"
        Me.txtSQL.Size = New System.Drawing.Size(624, 150)
        Me.txtSQL.TabIndex = 0
        '
        'btnRun
        '
        Me.btnRun.Dock = System.Windows.Forms.DockStyle.Top
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(624, 23)
        Me.btnRun.TabIndex = 1
        Me.btnRun.Text = "&Run"
        '
        'grdResults
        '
        Me.grdResults.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdResults.Name = "grdResults"
        Me.grdResults.TabIndex = 2
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grdResults)
        Me.Controls.Add(Me.btnRun)
        Me.Controls.Add(Me.txtSQL)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "OQuery"
        CType(Me.grdResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
