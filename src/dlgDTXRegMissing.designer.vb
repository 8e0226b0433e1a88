<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgDTXRegMissing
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.fbdPATHbrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.fbdEXEPATHbrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.fbdTUTORPATHbrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.fbdDOCPATHbrowser = New System.Windows.Forms.FolderBrowserDialog
        Me.txtPATH = New System.Windows.Forms.TextBox
        Me.btnPATHbrowse = New System.Windows.Forms.Button
        Me.btnEXEPATHbrowse = New System.Windows.Forms.Button
        Me.txtEXEPATH = New System.Windows.Forms.TextBox
        Me.btnDOCPATHbrowse = New System.Windows.Forms.Button
        Me.txtDOCPATH = New System.Windows.Forms.TextBox
        Me.btnTUTORPATHbrowse = New System.Windows.Forms.Button
        Me.txtTUTORPATH = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(406, 331)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 9
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 9
        Me.OK_Button.Text = "&OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 0
        Me.Cancel_Button.Text = "&Cancel"
        '
        'txtPATH
        '
        Me.txtPATH.Location = New System.Drawing.Point(30, 132)
        Me.txtPATH.Name = "txtPATH"
        Me.txtPATH.Size = New System.Drawing.Size(383, 20)
        Me.txtPATH.TabIndex = 3
        '
        'btnPATHbrowse
        '
        Me.btnPATHbrowse.Location = New System.Drawing.Point(435, 132)
        Me.btnPATHbrowse.Name = "btnPATHbrowse"
        Me.btnPATHbrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnPATHbrowse.TabIndex = 4
        Me.btnPATHbrowse.Text = "B&rowse..."
        Me.btnPATHbrowse.UseVisualStyleBackColor = True
        '
        'btnEXEPATHbrowse
        '
        Me.btnEXEPATHbrowse.Location = New System.Drawing.Point(435, 81)
        Me.btnEXEPATHbrowse.Name = "btnEXEPATHbrowse"
        Me.btnEXEPATHbrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnEXEPATHbrowse.TabIndex = 2
        Me.btnEXEPATHbrowse.Text = "&Browse..."
        Me.btnEXEPATHbrowse.UseVisualStyleBackColor = True
        '
        'txtEXEPATH
        '
        Me.txtEXEPATH.Location = New System.Drawing.Point(30, 81)
        Me.txtEXEPATH.Name = "txtEXEPATH"
        Me.txtEXEPATH.Size = New System.Drawing.Size(383, 20)
        Me.txtEXEPATH.TabIndex = 1
        '
        'btnDOCPATHbrowse
        '
        Me.btnDOCPATHbrowse.Location = New System.Drawing.Point(435, 182)
        Me.btnDOCPATHbrowse.Name = "btnDOCPATHbrowse"
        Me.btnDOCPATHbrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnDOCPATHbrowse.TabIndex = 6
        Me.btnDOCPATHbrowse.Text = "Br&owse..."
        Me.btnDOCPATHbrowse.UseVisualStyleBackColor = True
        '
        'txtDOCPATH
        '
        Me.txtDOCPATH.Location = New System.Drawing.Point(30, 185)
        Me.txtDOCPATH.Name = "txtDOCPATH"
        Me.txtDOCPATH.Size = New System.Drawing.Size(383, 20)
        Me.txtDOCPATH.TabIndex = 5
        '
        'btnTUTORPATHbrowse
        '
        Me.btnTUTORPATHbrowse.Location = New System.Drawing.Point(435, 240)
        Me.btnTUTORPATHbrowse.Name = "btnTUTORPATHbrowse"
        Me.btnTUTORPATHbrowse.Size = New System.Drawing.Size(75, 23)
        Me.btnTUTORPATHbrowse.TabIndex = 8
        Me.btnTUTORPATHbrowse.Text = "Bro&wse..."
        Me.btnTUTORPATHbrowse.UseVisualStyleBackColor = True
        '
        'txtTUTORPATH
        '
        Me.txtTUTORPATH.Location = New System.Drawing.Point(30, 240)
        Me.txtTUTORPATH.Name = "txtTUTORPATH"
        Me.txtTUTORPATH.Size = New System.Drawing.Size(383, 20)
        Me.txtTUTORPATH.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(27, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(519, 17)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Please ensure the correct folders are selected for the following values"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(39, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Dentrix Directory"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(39, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Data Directory"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(39, 169)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Doc Directory"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(39, 224)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Tutor Directory"
        '
        'dlgDTXRegMissing
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(564, 372)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnTUTORPATHbrowse)
        Me.Controls.Add(Me.txtTUTORPATH)
        Me.Controls.Add(Me.btnDOCPATHbrowse)
        Me.Controls.Add(Me.txtDOCPATH)
        Me.Controls.Add(Me.btnEXEPATHbrowse)
        Me.Controls.Add(Me.txtEXEPATH)
        Me.Controls.Add(Me.btnPATHbrowse)
        Me.Controls.Add(Me.txtPATH)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgDTXRegMissing"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "dlgDTXRegMissing"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents fbdPATHbrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents fbdEXEPATHbrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents fbdTUTORPATHbrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents fbdDOCPATHbrowser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtPATH As System.Windows.Forms.TextBox
    Friend WithEvents btnPATHbrowse As System.Windows.Forms.Button
    Friend WithEvents btnEXEPATHbrowse As System.Windows.Forms.Button
    Friend WithEvents txtEXEPATH As System.Windows.Forms.TextBox
    Friend WithEvents btnDOCPATHbrowse As System.Windows.Forms.Button
    Friend WithEvents txtDOCPATH As System.Windows.Forms.TextBox
    Friend WithEvents btnTUTORPATHbrowse As System.Windows.Forms.Button
    Friend WithEvents txtTUTORPATH As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
