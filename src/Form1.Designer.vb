<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.WeekD = New System.Windows.Forms.Label()
        Me.MonthDate = New System.Windows.Forms.Label()
        Me.MonthD = New System.Windows.Forms.Label()
        Me.Year = New System.Windows.Forms.Label()
        Me.WhatTimeIsIt = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'WeekD
        '
        Me.WeekD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WeekD.BackColor = System.Drawing.Color.Transparent
        Me.WeekD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WeekD.Font = New System.Drawing.Font("Century Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WeekD.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WeekD.Location = New System.Drawing.Point(3, 34)
        Me.WeekD.Name = "WeekD"
        Me.WeekD.Size = New System.Drawing.Size(92, 23)
        Me.WeekD.TabIndex = 1
        Me.WeekD.Text = "Label1"
        Me.WeekD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WeekD.UseCompatibleTextRendering = True
        '
        'MonthDate
        '
        Me.MonthDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MonthDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MonthDate.Font = New System.Drawing.Font("Century Gothic", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MonthDate.Location = New System.Drawing.Point(3, 54)
        Me.MonthDate.Name = "MonthDate"
        Me.MonthDate.Size = New System.Drawing.Size(92, 58)
        Me.MonthDate.TabIndex = 2
        Me.MonthDate.Text = "Label2"
        Me.MonthDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonthDate.UseCompatibleTextRendering = True
        '
        'MonthD
        '
        Me.MonthD.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MonthD.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MonthD.Font = New System.Drawing.Font("Century Gothic", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MonthD.ForeColor = System.Drawing.Color.Lime
        Me.MonthD.Location = New System.Drawing.Point(5, 105)
        Me.MonthD.Name = "MonthD"
        Me.MonthD.Size = New System.Drawing.Size(92, 23)
        Me.MonthD.TabIndex = 3
        Me.MonthD.Text = "Label3"
        Me.MonthD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MonthD.UseCompatibleTextRendering = True
        '
        'Year
        '
        Me.Year.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Year.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Year.Font = New System.Drawing.Font("Century Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Year.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Year.Location = New System.Drawing.Point(3, 127)
        Me.Year.Name = "Year"
        Me.Year.Size = New System.Drawing.Size(92, 25)
        Me.Year.TabIndex = 4
        Me.Year.Text = "Label4"
        Me.Year.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Year.UseCompatibleTextRendering = True
        '
        'WhatTimeIsIt
        '
        Me.WhatTimeIsIt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WhatTimeIsIt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WhatTimeIsIt.Font = New System.Drawing.Font("Century Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WhatTimeIsIt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.WhatTimeIsIt.Location = New System.Drawing.Point(3, 152)
        Me.WhatTimeIsIt.Name = "WhatTimeIsIt"
        Me.WhatTimeIsIt.Size = New System.Drawing.Size(92, 23)
        Me.WhatTimeIsIt.TabIndex = 5
        Me.WhatTimeIsIt.Text = "Label5"
        Me.WhatTimeIsIt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.WhatTimeIsIt.UseCompatibleTextRendering = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Controls.Add(Me.WeekD)
        Me.Panel1.Controls.Add(Me.MonthDate)
        Me.Panel1.Controls.Add(Me.MonthD)
        Me.Panel1.Controls.Add(Me.Year)
        Me.Panel1.Controls.Add(Me.WhatTimeIsIt)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(98, 200)
        Me.Panel1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Century Gothic", 7.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 22)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Date-Time"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Century Gothic", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(76, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 22)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "X"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColorDialog1
        '
        Me.ColorDialog1.FullOpen = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AccessibleName = "http://ixmenialimited.co.uk"
        Me.LinkLabel1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.LinkLabel1.ActiveLinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(136, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.LinkLabel1.Font = New System.Drawing.Font("Century Gothic", 7.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.ForeColor = System.Drawing.Color.Black
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(11, 0)
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
        Me.LinkLabel1.LinkColor = System.Drawing.Color.White
        Me.LinkLabel1.Location = New System.Drawing.Point(0, 181)
        Me.LinkLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(98, 19)
        Me.LinkLabel1.TabIndex = 8
        Me.LinkLabel1.Text = "ixmenia"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkLabel1.UseCompatibleTextRendering = True
        Me.LinkLabel1.UseMnemonic = False
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.White
        '
        'Form1
        '
        Me.AccessibleDescription = "Time and Date"
        Me.AccessibleName = "Clock"
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(99, 203)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.SystemColors.Control
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents WeekD As System.Windows.Forms.Label
    Friend WithEvents MonthDate As System.Windows.Forms.Label
    Friend WithEvents MonthD As System.Windows.Forms.Label
    Friend WithEvents Year As System.Windows.Forms.Label
    Friend WithEvents WhatTimeIsIt As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

End Class
