<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class APL_Uploader
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.LB_Uploader_UploadFW = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LB_Uploader_Status = New System.Windows.Forms.Label()
        Me.LB_Uploader_ECUFW = New System.Windows.Forms.Label()
        Me.LB_Uploader_ECUModel = New System.Windows.Forms.Label()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(340, 79)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 12)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(471, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'LB_Uploader_UploadFW
        '
        Me.LB_Uploader_UploadFW.AutoSize = True
        Me.LB_Uploader_UploadFW.Location = New System.Drawing.Point(12, 94)
        Me.LB_Uploader_UploadFW.Name = "LB_Uploader_UploadFW"
        Me.LB_Uploader_UploadFW.Size = New System.Drawing.Size(123, 13)
        Me.LB_Uploader_UploadFW.TabIndex = 2
        Me.LB_Uploader_UploadFW.Text = "Upload firmware version:"
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'LB_Uploader_Status
        '
        Me.LB_Uploader_Status.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.LB_Uploader_Status.AutoSize = True
        Me.LB_Uploader_Status.Location = New System.Drawing.Point(254, 47)
        Me.LB_Uploader_Status.Name = "LB_Uploader_Status"
        Me.LB_Uploader_Status.Size = New System.Drawing.Size(46, 13)
        Me.LB_Uploader_Status.TabIndex = 3
        Me.LB_Uploader_Status.Text = "Status..."
        Me.LB_Uploader_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB_Uploader_ECUFW
        '
        Me.LB_Uploader_ECUFW.AutoSize = True
        Me.LB_Uploader_ECUFW.Location = New System.Drawing.Point(12, 70)
        Me.LB_Uploader_ECUFW.Name = "LB_Uploader_ECUFW"
        Me.LB_Uploader_ECUFW.Size = New System.Drawing.Size(111, 13)
        Me.LB_Uploader_ECUFW.TabIndex = 5
        Me.LB_Uploader_ECUFW.Text = "ECU firmware version:"
        '
        'LB_Uploader_ECUModel
        '
        Me.LB_Uploader_ECUModel.AutoSize = True
        Me.LB_Uploader_ECUModel.Location = New System.Drawing.Point(12, 47)
        Me.LB_Uploader_ECUModel.Name = "LB_Uploader_ECUModel"
        Me.LB_Uploader_ECUModel.Size = New System.Drawing.Size(63, 13)
        Me.LB_Uploader_ECUModel.TabIndex = 6
        Me.LB_Uploader_ECUModel.Text = "ECU model:"
        '
        'APL_Uploader
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(498, 120)
        Me.Controls.Add(Me.LB_Uploader_ECUModel)
        Me.Controls.Add(Me.LB_Uploader_ECUFW)
        Me.Controls.Add(Me.LB_Uploader_Status)
        Me.Controls.Add(Me.LB_Uploader_UploadFW)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "APL_Uploader"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Uploader ..."
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents LB_Uploader_UploadFW As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LB_Uploader_Status As System.Windows.Forms.Label
    Friend WithEvents LB_Uploader_ECUFW As System.Windows.Forms.Label
    Friend WithEvents LB_Uploader_ECUModel As System.Windows.Forms.Label

End Class
