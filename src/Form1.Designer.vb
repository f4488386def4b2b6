Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents iXSearchControl1 As obsaTecKomponenten_WinControlLib.iXSearchControl
    Friend WithEvents SearchMessageQueue As System.Messaging.MessageQueue
    Friend WithEvents AppEventLog As System.Diagnostics.EventLog
    Friend WithEvents ZwischenErgebnisTimer As System.Timers.Timer
    Friend WithEvents IXArchiveSearcherDTC As obsaTecKomponentenDesignTimeControl.iXArchiveSearcherDTC
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.iXSearchControl1 = New obsaTecKomponenten_WinControlLib.iXSearchControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SearchMessageQueue = New System.Messaging.MessageQueue()
        Me.AppEventLog = New System.Diagnostics.EventLog()
        Me.ZwischenErgebnisTimer = New System.Timers.Timer()
        Me.IXArchiveSearcherDTC = New obsaTecKomponentenDesignTimeControl.iXArchiveSearcherDTC(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.AppEventLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZwischenErgebnisTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'iXSearchControl1
        '
        Me.iXSearchControl1.Location = New System.Drawing.Point(120, 8)
        Me.iXSearchControl1.Name = "iXSearchControl1"
        Me.iXSearchControl1.Size = New System.Drawing.Size(360, 184)
        Me.iXSearchControl1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 200)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(472, 136)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Suchergebnisse"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(24, 24)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(432, 95)
        Me.ListBox1.TabIndex = 0
        '
        'SearchMessageQueue
        '
        Me.SearchMessageQueue.SynchronizingObject = Me
        '
        'AppEventLog
        '
        Me.AppEventLog.Log = "Application"
        Me.AppEventLog.MachineName = "archivserver"
        Me.AppEventLog.SynchronizingObject = Me
        '
        'ZwischenErgebnisTimer
        '
        Me.ZwischenErgebnisTimer.Enabled = True
        Me.ZwischenErgebnisTimer.SynchronizingObject = Me
        '
        'IXArchiveSearcherDTC
        '
        Me.IXArchiveSearcherDTC.SearchText = Nothing
        Me.IXArchiveSearcherDTC.Server = "archivserver.example"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(496, 349)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.iXSearchControl1)
        Me.Name = "Form1"
        Me.Text = "iX Archiv Sucher"
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.AppEventLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZwischenErgebnisTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
