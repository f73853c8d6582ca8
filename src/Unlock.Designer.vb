<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Unlock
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TB_Unlock_EnterPin = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TB_Unlock_EnterSerial = New System.Windows.Forms.TextBox()
        Me.LB_Unlock_EnterSerial = New System.Windows.Forms.Label()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(63, 114)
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
        'TB_Unlock_EnterPin
        '
        Me.TB_Unlock_EnterPin.Location = New System.Drawing.Point(23, 28)
        Me.TB_Unlock_EnterPin.Name = "TB_Unlock_EnterPin"
        Me.TB_Unlock_EnterPin.Size = New System.Drawing.Size(176, 20)
        Me.TB_Unlock_EnterPin.TabIndex = 1
        Me.TB_Unlock_EnterPin.UseSystemPasswordChar = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(146, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Enter pin for map read enable"
        '
        'TB_Unlock_EnterSerial
        '
        Me.TB_Unlock_EnterSerial.Location = New System.Drawing.Point(23, 74)
        Me.TB_Unlock_EnterSerial.Name = "TB_Unlock_EnterSerial"
        Me.TB_Unlock_EnterSerial.Size = New System.Drawing.Size(176, 20)
        Me.TB_Unlock_EnterSerial.TabIndex = 3
        Me.TB_Unlock_EnterSerial.Visible = False
        '
        'LB_Unlock_EnterSerial
        '
        Me.LB_Unlock_EnterSerial.AutoSize = True
        Me.LB_Unlock_EnterSerial.Location = New System.Drawing.Point(20, 56)
        Me.LB_Unlock_EnterSerial.Name = "LB_Unlock_EnterSerial"
        Me.LB_Unlock_EnterSerial.Size = New System.Drawing.Size(154, 13)
        Me.LB_Unlock_EnterSerial.TabIndex = 4
        Me.LB_Unlock_EnterSerial.Text = "ECU serial number (empty = All)"
        Me.LB_Unlock_EnterSerial.Visible = False
        '
        'Unlock
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(221, 155)
        Me.Controls.Add(Me.LB_Unlock_EnterSerial)
        Me.Controls.Add(Me.TB_Unlock_EnterSerial)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TB_Unlock_EnterPin)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Unlock"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lock/Unlock map"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TB_Unlock_EnterPin As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TB_Unlock_EnterSerial As System.Windows.Forms.TextBox
    Friend WithEvents LB_Unlock_EnterSerial As System.Windows.Forms.Label

End Class
