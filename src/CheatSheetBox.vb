<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CheatSheetBox
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheatSheetList As ListView

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheatSheetList = New System.Windows.Forms.ListView()
        Me.SuspendLayout()
        '
        'CheatSheetList
        '
        Me.CheatSheetList.Columns.Add("Prefix", 60)
        Me.CheatSheetList.Columns.Add("Mask Octet", 80)
        Me.CheatSheetList.Columns.Add("Block Size", 80)
        Me.CheatSheetList.Columns.Add("Usable Hosts", 100)
        Me.CheatSheetList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheatSheetList.FullRowSelect = True
        Me.CheatSheetList.Name = "CheatSheetList"
        Me.CheatSheetList.View = System.Windows.Forms.View.Details
        '
        'CheatSheetBox
        '
        Me.ClientSize = New System.Drawing.Size(345, 480)
        Me.Controls.Add(Me.CheatSheetList)
        Me.Name = "CheatSheetBox"
        Me.Text = "Cheat Sheet"
        Me.ResumeLayout(False)
    End Sub

    Private Sub CheatSheetBox_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Rows 3, 2 and 1 of userSubnet are the mask octet, block size and usable hosts, filled by
        ' form1's Load.
        For i = 8 To 32
            ' Each pass adds one row per prefix from /8 to /32, 25 rows in all. The prefix i is
            ' also userSubnet's column index, so /24 reads column 24 of each row.
            CheatSheetList.Items.Add(New ListViewItem({"/" & i, userSubnet(3, i), userSubnet(2, i), userSubnet(1, i)}))
        Next
    End Sub

End Class
