<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class HowToBox
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the read-only instructions, set as fixed text in InitializeComponent.
    ''' </summary>
    Friend WithEvents HowToTextBox As TextBox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.HowToTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'HowToTextBox
        '
        Me.HowToTextBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HowToTextBox.Multiline = True
        Me.HowToTextBox.Name = "HowToTextBox"
        Me.HowToTextBox.ReadOnly = True
        Me.HowToTextBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HowToTextBox.TabStop = False
        Me.HowToTextBox.Text = "1. Under ""Subnet For Address:"" enter the four octets of the address and the prefix length, e.g. 192.168.1.0 / 24." & vbCrLf & vbCrLf & _
            "2. Choose the network type: 2-Tier (HQ and Branch A) or 3-Tier (HQ, Branch A and Branch B), and with 3-Tier the number of VLANs." & vbCrLf & vbCrLf & _
            "3. Enter the total hosts of each site, then press Fill Form. The largest site's subnets go in the grid at the top, and the site tables below are titled from the largest site to the smallest." & vbCrLf & vbCrLf & _
            "4. Type the answers in the open boxes: the bit (prefix length), network, first host, last host, broadcast and subnet mask. A right answer turns light blue, a wrong one light coral." & vbCrLf & vbCrLf & _
            "5. In the Subnet For column, type HQ, Branch A, Branch B or WAN to copy that row into the site's table (or the WAN table). The row is struck out, and the site's own subnets are worked out for you to answer." & vbCrLf & vbCrLf & _
            "6. In the last column of a site's table, type WAN to copy that column into the WAN table, then answer its two /30 WAN links." & vbCrLf & vbCrLf & _
            "7. Clear Form empties the answers and locks the boxes again." & vbCrLf & vbCrLf & _
            "Tip: type a period (.) to move to the next box."
        '
        'HowToBox
        '
        Me.ClientSize = New System.Drawing.Size(480, 330)
        Me.Controls.Add(Me.HowToTextBox)
        Me.Name = "HowToBox"
        Me.Text = "How to Use"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
