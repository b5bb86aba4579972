<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Widgetsdesktop
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tblEspacios = New System.Windows.Forms.TableLayoutPanel
        Me.grp00 = New System.Windows.Forms.GroupBox
        Me.grp01 = New System.Windows.Forms.GroupBox
        Me.grp10 = New System.Windows.Forms.GroupBox
        Me.grp11 = New System.Windows.Forms.GroupBox
        Me.grid00 = New System.Windows.Forms.DataGridView
        Me.grid01 = New System.Windows.Forms.DataGridView
        Me.grid10 = New System.Windows.Forms.DataGridView
        Me.grid11 = New System.Windows.Forms.DataGridView
        Me.tblEspacios.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblEspacios
        '
        Me.tblEspacios.ColumnCount = 2
        Me.tblEspacios.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblEspacios.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblEspacios.RowCount = 2
        Me.tblEspacios.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblEspacios.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tblEspacios.Controls.Add(Me.grp00, 0, 0)
        Me.tblEspacios.Controls.Add(Me.grp01, 1, 0)
        Me.tblEspacios.Controls.Add(Me.grp10, 0, 1)
        Me.tblEspacios.Controls.Add(Me.grp11, 1, 1)
        Me.tblEspacios.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblEspacios.Name = "tblEspacios"
        '
        'grp00 .. grp11: one widget each
        '
        For Each grp As System.Windows.Forms.GroupBox In New System.Windows.Forms.GroupBox() {Me.grp00, Me.grp01, Me.grp10, Me.grp11}
            grp.Dock = System.Windows.Forms.DockStyle.Fill
        Next
        Me.grp00.Controls.Add(Me.grid00)
        Me.grp01.Controls.Add(Me.grid01)
        Me.grp10.Controls.Add(Me.grid10)
        Me.grp11.Controls.Add(Me.grid11)
        For Each grid As System.Windows.Forms.DataGridView In New System.Windows.Forms.DataGridView() {Me.grid00, Me.grid01, Me.grid10, Me.grid11}
            grid.Dock = System.Windows.Forms.DockStyle.Fill
            grid.ReadOnly = True
            grid.AllowUserToAddRows = False
            grid.AllowUserToDeleteRows = False
            grid.BackgroundColor = System.Drawing.Color.White
        Next
        '
        'Widgetsdesktop
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.tblEspacios)
        Me.Name = "Widgetsdesktop"
        Me.Text = "Escritorio"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tblEspacios.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblEspacios As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grp00 As System.Windows.Forms.GroupBox
    Friend WithEvents grp01 As System.Windows.Forms.GroupBox
    Friend WithEvents grp10 As System.Windows.Forms.GroupBox
    Friend WithEvents grp11 As System.Windows.Forms.GroupBox
    Friend WithEvents grid00 As System.Windows.Forms.DataGridView
    Friend WithEvents grid01 As System.Windows.Forms.DataGridView
    Friend WithEvents grid10 As System.Windows.Forms.DataGridView
    Friend WithEvents grid11 As System.Windows.Forms.DataGridView
End Class
