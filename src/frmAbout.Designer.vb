<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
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
        Me.Lbl_About_Name = New System.Windows.Forms.Label
        Me.Lbl_About_Version = New System.Windows.Forms.Label
        Me.Btn_About_OK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Lbl_About_Name
        '
        Me.Lbl_About_Name.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_About_Name.Location = New System.Drawing.Point(12, 15)
        Me.Lbl_About_Name.Name = "Lbl_About_Name"
        Me.Lbl_About_Name.Size = New System.Drawing.Size(256, 22)
        Me.Lbl_About_Name.TabIndex = 0
        '
        'Lbl_About_Version
        '
        Me.Lbl_About_Version.Location = New System.Drawing.Point(12, 45)
        Me.Lbl_About_Version.Name = "Lbl_About_Version"
        Me.Lbl_About_Version.Size = New System.Drawing.Size(256, 16)
        Me.Lbl_About_Version.TabIndex = 1
        '
        'Btn_About_OK
        '
        Me.Btn_About_OK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Btn_About_OK.Location = New System.Drawing.Point(193, 75)
        Me.Btn_About_OK.Name = "Btn_About_OK"
        Me.Btn_About_OK.Size = New System.Drawing.Size(75, 23)
        Me.Btn_About_OK.TabIndex = 2
        Me.Btn_About_OK.Text = "OK"
        '
        'frmAbout
        '
        Me.AcceptButton = Me.Btn_About_OK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 110)
        Me.Controls.Add(Me.Lbl_About_Name)
        Me.Controls.Add(Me.Lbl_About_Version)
        Me.Controls.Add(Me.Btn_About_OK)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Package Calc"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lbl_About_Name As System.Windows.Forms.Label
    Friend WithEvents Lbl_About_Version As System.Windows.Forms.Label
    Friend WithEvents Btn_About_OK As System.Windows.Forms.Button
End Class
