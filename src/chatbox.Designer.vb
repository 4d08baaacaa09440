<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class chatbox
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(chatbox))
        Me.chatBrowser = New System.Windows.Forms.WebBrowser
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'chatBrowser
        '
        Me.chatBrowser.AllowNavigation = False
        Me.chatBrowser.AllowWebBrowserDrop = False
        Me.chatBrowser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.chatBrowser.IsWebBrowserContextMenuEnabled = False
        Me.chatBrowser.Location = New System.Drawing.Point(0, 0)
        Me.chatBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.chatBrowser.Name = "chatBrowser"
        Me.chatBrowser.ScriptErrorsSuppressed = True
        Me.chatBrowser.ScrollBarsEnabled = False
        Me.chatBrowser.Size = New System.Drawing.Size(657, 373)
        Me.chatBrowser.TabIndex = 0
        Me.chatBrowser.Url = New System.Uri("http://www.site.example/streamer/chatbox/index.php", System.UriKind.Absolute)
        Me.chatBrowser.WebBrowserShortcutsEnabled = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 5000
        '
        'chatbox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(657, 373)
        Me.Controls.Add(Me.chatBrowser)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "chatbox"
        Me.Text = "ChatBOX"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chatBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
