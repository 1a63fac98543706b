<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdate
    Inherits AddinExpress.MSO.ADXAddinForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not (components Is Nothing) Then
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
        Me.components = New System.ComponentModel.Container
        Me.grpCategories = New System.Windows.Forms.GroupBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pgbCat = New System.Windows.Forms.ProgressBar
        Me.grpImport = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.pgbImport = New System.Windows.Forms.ProgressBar
        Me.bgwImport = New System.ComponentModel.BackgroundWorker
        Me.bgwCat = New System.ComponentModel.BackgroundWorker
        Me.Label2 = New System.Windows.Forms.Label
        Me.grpCategories.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.grpImport.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpCategories
        '
        Me.grpCategories.Controls.Add(Me.Panel1)
        Me.grpCategories.Controls.Add(Me.Label2)
        Me.grpCategories.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpCategories.Location = New System.Drawing.Point(5, 5)
        Me.grpCategories.Name = "grpCategories"
        Me.grpCategories.Size = New System.Drawing.Size(346, 79)
        Me.grpCategories.TabIndex = 18
        Me.grpCategories.TabStop = False
        Me.grpCategories.Text = "Adding Categories"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pgbCat)
        Me.Panel1.Location = New System.Drawing.Point(12, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(328, 29)
        Me.Panel1.TabIndex = 37
        '
        'pgbCat
        '
        Me.pgbCat.Location = New System.Drawing.Point(0, 0)
        Me.pgbCat.Name = "pgbCat"
        Me.pgbCat.Size = New System.Drawing.Size(328, 29)
        Me.pgbCat.TabIndex = 35
        '
        'grpImport
        '
        Me.grpImport.Controls.Add(Me.Label1)
        Me.grpImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.grpImport.Location = New System.Drawing.Point(5, 90)
        Me.grpImport.Name = "grpImport"
        Me.grpImport.Size = New System.Drawing.Size(346, 80)
        Me.grpImport.TabIndex = 19
        Me.grpImport.TabStop = False
        Me.grpImport.Text = "Importing Categories to Js Outlook Contact"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Location = New System.Drawing.Point(12, 46)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(328, 28)
        Me.Label1.TabIndex = 35
        '
        'pgbImport
        '
        Me.pgbImport.BackColor = System.Drawing.Color.CadetBlue
        Me.pgbImport.Location = New System.Drawing.Point(12, 74)
        Me.pgbImport.Name = "pgbImport"
        Me.pgbImport.Size = New System.Drawing.Size(328, 37)
        Me.pgbImport.TabIndex = 36
        '
        'bgwImport
        '
        '
        'bgwCat
        '
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Location = New System.Drawing.Point(12, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(327, 27)
        Me.Label2.TabIndex = 36
        '
        'frmUpdate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(356, 177)
        Me.Controls.Add(Me.grpCategories)
        Me.Controls.Add(Me.grpImport)
        Me.Name = "frmUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmUpdate"
        Me.TopMost = True
        Me.grpCategories.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.grpImport.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpCategories As System.Windows.Forms.GroupBox
    Friend WithEvents grpImport As System.Windows.Forms.GroupBox
    Private WithEvents pgbImport As System.Windows.Forms.ProgressBar
    Private WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bgwImport As System.ComponentModel.BackgroundWorker
    Private WithEvents pgbCat As System.Windows.Forms.ProgressBar
    Friend WithEvents bgwCat As System.ComponentModel.BackgroundWorker
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents Panel1 As System.Windows.Forms.Panel
End Class
