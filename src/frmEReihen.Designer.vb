<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEReihen
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.dgvEReihen = New System.Windows.Forms.DataGridView()
        CType(Me.dgvEReihen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvEReihen
        '
        Me.dgvEReihen.AllowUserToAddRows = False
        Me.dgvEReihen.AllowUserToDeleteRows = False
        Me.dgvEReihen.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvEReihen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvEReihen.Name = "dgvEReihen"
        Me.dgvEReihen.ReadOnly = True
        Me.dgvEReihen.RowHeadersVisible = False
        Me.dgvEReihen.TabIndex = 0
        '
        'frmEReihen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 480)
        Me.Controls.Add(Me.dgvEReihen)
        Me.Name = "frmEReihen"
        Me.Text = "E-Reihen"
        CType(Me.dgvEReihen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvEReihen As DataGridView
End Class
