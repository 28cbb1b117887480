<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GenInputCls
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
        Me.Accept = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.FrmLyo = New System.Windows.Forms.TableLayoutPanel
        Me.FloLyo = New System.Windows.Forms.FlowLayoutPanel
        Me.DesLbl = New System.Windows.Forms.Label
        Me.TxtBox = New System.Windows.Forms.TextBox
        Me.FrmLyo.SuspendLayout()
        Me.FloLyo.SuspendLayout()
        Me.SuspendLayout()
        '
        'Accept
        '
        Me.Accept.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Accept.Location = New System.Drawing.Point(3, 3)
        Me.Accept.Name = "Accept"
        Me.Accept.Size = New System.Drawing.Size(66, 26)
        Me.Accept.TabIndex = 1
        Me.Accept.Text = "OK"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Cancel.Location = New System.Drawing.Point(3, 35)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(66, 26)
        Me.Cancel.TabIndex = 2
        Me.Cancel.Text = "Cancel"
        '
        'FrmLyo
        '
        Me.FrmLyo.ColumnCount = 2
        Me.FrmLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.FrmLyo.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.FrmLyo.Controls.Add(Me.TxtBox, 0, 1)
        Me.FrmLyo.Controls.Add(Me.FloLyo, 1, 0)
        Me.FrmLyo.Controls.Add(Me.DesLbl, 0, 0)
        Me.FrmLyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FrmLyo.Location = New System.Drawing.Point(3, 3)
        Me.FrmLyo.Name = "FrmLyo"
        Me.FrmLyo.RowCount = 2
        Me.FrmLyo.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.FrmLyo.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.FrmLyo.Size = New System.Drawing.Size(342, 110)
        Me.FrmLyo.TabIndex = 2
        '
        'FloLyo
        '
        Me.FloLyo.AutoSize = True
        Me.FloLyo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FloLyo.Controls.Add(Me.Accept)
        Me.FloLyo.Controls.Add(Me.Cancel)
        Me.FloLyo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FloLyo.Location = New System.Drawing.Point(267, 3)
        Me.FloLyo.Name = "FloLyo"
        Me.FrmLyo.SetRowSpan(Me.FloLyo, 2)
        Me.FloLyo.Size = New System.Drawing.Size(72, 104)
        Me.FloLyo.TabIndex = 100
        '
        'DesLbl
        '
        Me.DesLbl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DesLbl.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.DesLbl.Location = New System.Drawing.Point(3, 3)
        Me.DesLbl.Margin = New System.Windows.Forms.Padding(3)
        Me.DesLbl.Name = "DesLbl"
        Me.DesLbl.Size = New System.Drawing.Size(258, 21)
        Me.DesLbl.TabIndex = 99
        Me.DesLbl.Text = "Description:"
        Me.DesLbl.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtBox
        '
        Me.TxtBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtBox.Location = New System.Drawing.Point(3, 30)
        Me.TxtBox.Multiline = True
        Me.TxtBox.Name = "TxtBox"
        Me.TxtBox.Size = New System.Drawing.Size(258, 77)
        Me.TxtBox.TabIndex = 0
        '
        'GenInputCls
        '
        Me.AcceptButton = Me.Accept
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(348, 116)
        Me.Controls.Add(Me.FrmLyo)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(350, 110)
        Me.Name = "GenInputCls"
        Me.Padding = New System.Windows.Forms.Padding(3)
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Caption ..."
        Me.FrmLyo.ResumeLayout(False)
        Me.FrmLyo.PerformLayout()
        Me.FloLyo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#Region "Attributes"

    Friend WithEvents Accept As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents FrmLyo As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DesLbl As System.Windows.Forms.Label
    Friend WithEvents TxtBox As System.Windows.Forms.TextBox
    Friend WithEvents FloLyo As System.Windows.Forms.FlowLayoutPanel

#End Region

End Class
