<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dialog_IDTrap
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dialog_IDTrap))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.LVW_IDTrap = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LBL_IDTrap_Total = New System.Windows.Forms.Label()
        Me.LBL_IDTrap_Online = New System.Windows.Forms.Label()
        Me.LBL_IDTrap_Offline = New System.Windows.Forms.Label()
        Me.TMR_Main = New System.Windows.Forms.Timer(Me.components)
        Me.BTN_IDTrap_Run = New System.Windows.Forms.Button()
        Me.BTN_IDTrap_Stop = New System.Windows.Forms.Button()
        Me.BTN_IDTrap_Clear = New System.Windows.Forms.Button()
        Me.TMR_Simulator = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'LVW_IDTrap
        '
        Me.LVW_IDTrap.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.LVW_IDTrap.FullRowSelect = True
        resources.ApplyResources(Me.LVW_IDTrap, "LVW_IDTrap")
        Me.LVW_IDTrap.Name = "LVW_IDTrap"
        Me.LVW_IDTrap.UseCompatibleStateImageBehavior = False
        Me.LVW_IDTrap.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        '
        'ColumnHeader2
        '
        resources.ApplyResources(Me.ColumnHeader2, "ColumnHeader2")
        '
        'ColumnHeader3
        '
        resources.ApplyResources(Me.ColumnHeader3, "ColumnHeader3")
        '
        'ColumnHeader4
        '
        resources.ApplyResources(Me.ColumnHeader4, "ColumnHeader4")
        '
        'ColumnHeader5
        '
        resources.ApplyResources(Me.ColumnHeader5, "ColumnHeader5")
        '
        'LBL_IDTrap_Total
        '
        resources.ApplyResources(Me.LBL_IDTrap_Total, "LBL_IDTrap_Total")
        Me.LBL_IDTrap_Total.Name = "LBL_IDTrap_Total"
        '
        'LBL_IDTrap_Online
        '
        resources.ApplyResources(Me.LBL_IDTrap_Online, "LBL_IDTrap_Online")
        Me.LBL_IDTrap_Online.ForeColor = System.Drawing.Color.Blue
        Me.LBL_IDTrap_Online.Name = "LBL_IDTrap_Online"
        '
        'LBL_IDTrap_Offline
        '
        resources.ApplyResources(Me.LBL_IDTrap_Offline, "LBL_IDTrap_Offline")
        Me.LBL_IDTrap_Offline.ForeColor = System.Drawing.Color.Red
        Me.LBL_IDTrap_Offline.Name = "LBL_IDTrap_Offline"
        '
        'TMR_Main
        '
        Me.TMR_Main.Interval = 500
        '
        'BTN_IDTrap_Run
        '
        resources.ApplyResources(Me.BTN_IDTrap_Run, "BTN_IDTrap_Run")
        Me.BTN_IDTrap_Run.Name = "BTN_IDTrap_Run"
        Me.BTN_IDTrap_Run.UseVisualStyleBackColor = True
        '
        'BTN_IDTrap_Stop
        '
        resources.ApplyResources(Me.BTN_IDTrap_Stop, "BTN_IDTrap_Stop")
        Me.BTN_IDTrap_Stop.Name = "BTN_IDTrap_Stop"
        Me.BTN_IDTrap_Stop.UseVisualStyleBackColor = True
        '
        'BTN_IDTrap_Clear
        '
        resources.ApplyResources(Me.BTN_IDTrap_Clear, "BTN_IDTrap_Clear")
        Me.BTN_IDTrap_Clear.Name = "BTN_IDTrap_Clear"
        Me.BTN_IDTrap_Clear.UseVisualStyleBackColor = True
        '
        'Dialog_IDTrap
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.BTN_IDTrap_Clear)
        Me.Controls.Add(Me.BTN_IDTrap_Stop)
        Me.Controls.Add(Me.BTN_IDTrap_Run)
        Me.Controls.Add(Me.LBL_IDTrap_Offline)
        Me.Controls.Add(Me.LBL_IDTrap_Online)
        Me.Controls.Add(Me.LBL_IDTrap_Total)
        Me.Controls.Add(Me.LVW_IDTrap)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dialog_IDTrap"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents LVW_IDTrap As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents LBL_IDTrap_Total As System.Windows.Forms.Label
    Friend WithEvents LBL_IDTrap_Online As System.Windows.Forms.Label
    Friend WithEvents LBL_IDTrap_Offline As System.Windows.Forms.Label
    Friend WithEvents TMR_Main As System.Windows.Forms.Timer
    Friend WithEvents BTN_IDTrap_Run As System.Windows.Forms.Button
    Friend WithEvents BTN_IDTrap_Stop As System.Windows.Forms.Button
    Friend WithEvents BTN_IDTrap_Clear As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents TMR_Simulator As System.Windows.Forms.Timer
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader

End Class
