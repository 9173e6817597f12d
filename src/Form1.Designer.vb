<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits MetroFramework.Forms.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MetroTile1 = New MetroFramework.Controls.MetroTile()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.MetroTile13 = New MetroFramework.Controls.MetroTile()
        Me.TelerikMetroTheme1 = New Telerik.WinControls.Themes.TelerikMetroTheme()
        Me.RadTitleBar1 = New Telerik.WinControls.UI.RadTitleBar()
        Me.Office2013LightTheme1 = New Telerik.WinControls.Themes.Office2013LightTheme()
        Me.RadButton1 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton3 = New Telerik.WinControls.UI.RadButton()
        Me.RadButton4 = New Telerik.WinControls.UI.RadButton()
        Me.RadPanorama1 = New Telerik.WinControls.UI.RadPanorama()
        Me.TileGroupElement1 = New Telerik.WinControls.UI.TileGroupElement()
        Me.RadTileElement1 = New Telerik.WinControls.UI.RadTileElement()
        Me.TileGroupElement2 = New Telerik.WinControls.UI.TileGroupElement()
        Me.RadTileElement3 = New Telerik.WinControls.UI.RadTileElement()
        Me.RadTileElement4 = New Telerik.WinControls.UI.RadTileElement()
        Me.RadTileElement5 = New Telerik.WinControls.UI.RadTileElement()
        Me.RadTileElement11 = New Telerik.WinControls.UI.RadTileElement()
        Me.TileGroupElement3 = New Telerik.WinControls.UI.TileGroupElement()
        Me.RadTileElement6 = New Telerik.WinControls.UI.RadTileElement()
        Me.RadTileElement7 = New Telerik.WinControls.UI.RadTileElement()
        Me.RadTileElement12 = New Telerik.WinControls.UI.RadTileElement()
        Me.TileGroupElement4 = New Telerik.WinControls.UI.TileGroupElement()
        Me.RadTileElement8 = New Telerik.WinControls.UI.RadTileElement()
        Me.RadTileElement9 = New Telerik.WinControls.UI.RadTileElement()
        Me.RadTileElement10 = New Telerik.WinControls.UI.RadTileElement()
        Me.MetroTile14 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile12 = New MetroFramework.Controls.MetroTile()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.MetroTile11 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile10 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile9 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile7 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile8 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile6 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile5 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile4 = New MetroFramework.Controls.MetroTile()
        Me.MetroTile3 = New MetroFramework.Controls.MetroTile()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MetroTile2 = New MetroFramework.Controls.MetroTile()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.RadTitleBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPanorama1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Under Development"
        '
        'MetroTile1
        '
        Me.MetroTile1.ActiveControl = Nothing
        Me.MetroTile1.Location = New System.Drawing.Point(23, 247)
        Me.MetroTile1.Name = "MetroTile1"
        Me.MetroTile1.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile1.TabIndex = 1
        Me.MetroTile1.Text = "Notes Manager"
        Me.MetroTile1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile1.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile1.UseSelectable = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel1.Location = New System.Drawing.Point(146, 454)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(75, 17)
        Me.LinkLabel1.TabIndex = 18
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Change Log"
        Me.LinkLabel1.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Segoe UI Semilight", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.LinkColor = System.Drawing.Color.Aqua
        Me.LinkLabel2.Location = New System.Drawing.Point(374, 450)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(145, 17)
        Me.LinkLabel2.TabIndex = 24
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "First time using the app?"
        Me.LinkLabel2.VisitedLinkColor = System.Drawing.Color.Blue
        '
        'MetroTile13
        '
        Me.MetroTile13.ActiveControl = Nothing
        Me.MetroTile13.Location = New System.Drawing.Point(377, 167)
        Me.MetroTile13.Name = "MetroTile13"
        Me.MetroTile13.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile13.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroTile13.TabIndex = 26
        Me.MetroTile13.Text = "Timetable Manager"
        Me.MetroTile13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile13.UseSelectable = True
        '
        'RadTitleBar1
        '
        Me.RadTitleBar1.ImageIcon = CType(resources.GetObject("RadTitleBar1.ImageIcon"), System.Drawing.Icon)
        Me.RadTitleBar1.Location = New System.Drawing.Point(0, 0)
        Me.RadTitleBar1.Name = "RadTitleBar1"
        Me.RadTitleBar1.Size = New System.Drawing.Size(550, 23)
        Me.RadTitleBar1.TabIndex = 30
        Me.RadTitleBar1.TabStop = False
        Me.RadTitleBar1.Text = "Productivity"
        Me.RadTitleBar1.ThemeName = "Office2013Light"
        '
        'RadButton1
        '
        Me.RadButton1.Location = New System.Drawing.Point(137, 451)
        Me.RadButton1.Name = "RadButton1"
        Me.RadButton1.Size = New System.Drawing.Size(110, 24)
        Me.RadButton1.TabIndex = 31
        Me.RadButton1.Text = "Change Log"
        Me.RadButton1.ThemeName = "TelerikMetro"
        '
        'RadButton3
        '
        Me.RadButton3.Location = New System.Drawing.Point(369, 450)
        Me.RadButton3.Name = "RadButton3"
        Me.RadButton3.Size = New System.Drawing.Size(150, 24)
        Me.RadButton3.TabIndex = 33
        Me.RadButton3.Text = "First time using the app?"
        Me.RadButton3.ThemeName = "TelerikMetro"
        '
        'RadButton4
        '
        Me.RadButton4.Location = New System.Drawing.Point(253, 451)
        Me.RadButton4.Name = "RadButton4"
        Me.RadButton4.Size = New System.Drawing.Size(110, 24)
        Me.RadButton4.TabIndex = 34
        Me.RadButton4.Text = "About"
        Me.RadButton4.ThemeName = "TelerikMetro"
        '
        'RadPanorama1
        '
        Me.RadPanorama1.Groups.AddRange(New Telerik.WinControls.RadItem() {Me.TileGroupElement1, Me.TileGroupElement2, Me.TileGroupElement3, Me.TileGroupElement4})
        Me.RadPanorama1.Location = New System.Drawing.Point(-1, 27)
        Me.RadPanorama1.MouseWheelBehavior = Telerik.WinControls.UI.PanoramaMouseWheelBehavior.HorizontalScrollBar
        Me.RadPanorama1.Name = "RadPanorama1"
        Me.RadPanorama1.RowsCount = 3
        Me.RadPanorama1.ScrollBarAlignment = Telerik.WinControls.UI.HorizontalScrollAlignment.Far
        Me.RadPanorama1.ScrollBarThickness = 13
        Me.RadPanorama1.ShowGroups = True
        Me.RadPanorama1.Size = New System.Drawing.Size(551, 420)
        Me.RadPanorama1.TabIndex = 29
        Me.RadPanorama1.Text = "Welcome"
        Me.RadPanorama1.ThemeName = "TelerikMetro"
        '
        'TileGroupElement1
        '
        Me.TileGroupElement1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadTileElement1})
        Me.TileGroupElement1.Name = "TileGroupElement1"
        Me.TileGroupElement1.RowsCount = 2
        Me.TileGroupElement1.Text = "Blocking (Admin)"
        '
        'RadTileElement1
        '
        Me.RadTileElement1.ColSpan = 2
        Me.RadTileElement1.Name = "RadTileElement1"
        Me.RadTileElement1.StretchHorizontally = True
        Me.RadTileElement1.Text = "Social Blocker"
        '
        'TileGroupElement2
        '
        Me.TileGroupElement2.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadTileElement3, Me.RadTileElement4, Me.RadTileElement5, Me.RadTileElement11})
        Me.TileGroupElement2.Name = "TileGroupElement2"
        Me.TileGroupElement2.RowsCount = 3
        Me.TileGroupElement2.Text = "Tasks"
        '
        'RadTileElement3
        '
        Me.RadTileElement3.ColSpan = 2
        Me.RadTileElement3.Name = "RadTileElement3"
        Me.RadTileElement3.Text = "Prioritize"
        '
        'RadTileElement4
        '
        Me.RadTileElement4.ColSpan = 2
        Me.RadTileElement4.Column = 2
        Me.RadTileElement4.Name = "RadTileElement4"
        Me.RadTileElement4.RowSpan = 2
        Me.RadTileElement4.Text = "ToDo List"
        '
        'RadTileElement5
        '
        Me.RadTileElement5.ColSpan = 2
        Me.RadTileElement5.Name = "RadTileElement5"
        Me.RadTileElement5.Row = 1
        Me.RadTileElement5.Text = "Timetable Manager"
        '
        'RadTileElement11
        '
        Me.RadTileElement11.ColSpan = 2
        Me.RadTileElement11.Name = "RadTileElement11"
        Me.RadTileElement11.Row = 2
        Me.RadTileElement11.Text = "Scheduler"
        '
        'TileGroupElement3
        '
        Me.TileGroupElement3.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadTileElement6, Me.RadTileElement7, Me.RadTileElement12})
        Me.TileGroupElement3.Name = "TileGroupElement3"
        Me.TileGroupElement3.RowsCount = 3
        Me.TileGroupElement3.Text = "Writing"
        '
        'RadTileElement6
        '
        Me.RadTileElement6.ColSpan = 2
        Me.RadTileElement6.Name = "RadTileElement6"
        Me.RadTileElement6.Text = "Notes Manager"
        '
        'RadTileElement7
        '
        Me.RadTileElement7.ColSpan = 2
        Me.RadTileElement7.Name = "RadTileElement7"
        Me.RadTileElement7.Row = 1
        Me.RadTileElement7.Text = "Journal"
        '
        'RadTileElement12
        '
        Me.RadTileElement12.ColSpan = 2
        Me.RadTileElement12.Name = "RadTileElement12"
        Me.RadTileElement12.Row = 2
        Me.RadTileElement12.Text = "Flash Cards"
        '
        'TileGroupElement4
        '
        Me.TileGroupElement4.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadTileElement8, Me.RadTileElement9, Me.RadTileElement10})
        Me.TileGroupElement4.Name = "TileGroupElement4"
        Me.TileGroupElement4.RowsCount = 3
        Me.TileGroupElement4.Text = "Health"
        '
        'RadTileElement8
        '
        Me.RadTileElement8.ColSpan = 2
        Me.RadTileElement8.Name = "RadTileElement8"
        Me.RadTileElement8.Text = "Workout"
        '
        'RadTileElement9
        '
        Me.RadTileElement9.ColSpan = 2
        Me.RadTileElement9.Name = "RadTileElement9"
        Me.RadTileElement9.Row = 1
        Me.RadTileElement9.Text = "Relax"
        '
        'RadTileElement10
        '
        Me.RadTileElement10.ColSpan = 2
        Me.RadTileElement10.Name = "RadTileElement10"
        Me.RadTileElement10.Row = 2
        Me.RadTileElement10.Text = "Nap Alarm"
        '
        'MetroTile14
        '
        Me.MetroTile14.ActiveControl = Nothing
        Me.MetroTile14.Location = New System.Drawing.Point(198, 327)
        Me.MetroTile14.Name = "MetroTile14"
        Me.MetroTile14.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile14.Style = MetroFramework.MetroColorStyle.Brown
        Me.MetroTile14.TabIndex = 28
        Me.MetroTile14.Text = "Nap Alarm"
        Me.MetroTile14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile14.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile14.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile14.UseSelectable = True
        '
        'MetroTile12
        '
        Me.MetroTile12.ActiveControl = Nothing
        Me.MetroTile12.Location = New System.Drawing.Point(377, 247)
        Me.MetroTile12.Name = "MetroTile12"
        Me.MetroTile12.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile12.Style = MetroFramework.MetroColorStyle.Brown
        Me.MetroTile12.TabIndex = 25
        Me.MetroTile12.Text = "Workout"
        Me.MetroTile12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile12.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile12.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile12.UseSelectable = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(23, 92)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 28)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 23
        Me.PictureBox2.TabStop = False
        '
        'MetroTile11
        '
        Me.MetroTile11.ActiveControl = Nothing
        Me.MetroTile11.Location = New System.Drawing.Point(198, 247)
        Me.MetroTile11.Name = "MetroTile11"
        Me.MetroTile11.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile11.TabIndex = 22
        Me.MetroTile11.Text = "Journal"
        Me.MetroTile11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile11.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile11.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile11.UseSelectable = True
        '
        'MetroTile10
        '
        Me.MetroTile10.ActiveControl = Nothing
        Me.MetroTile10.Location = New System.Drawing.Point(23, 88)
        Me.MetroTile10.Name = "MetroTile10"
        Me.MetroTile10.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile10.Style = MetroFramework.MetroColorStyle.Red
        Me.MetroTile10.TabIndex = 21
        Me.MetroTile10.Text = "    Social Blocker"
        Me.MetroTile10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroTile10.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile10.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile10.UseSelectable = True
        '
        'MetroTile9
        '
        Me.MetroTile9.ActiveControl = Nothing
        Me.MetroTile9.Location = New System.Drawing.Point(198, 398)
        Me.MetroTile9.Name = "MetroTile9"
        Me.MetroTile9.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile9.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTile9.TabIndex = 20
        Me.MetroTile9.Text = "Links"
        Me.MetroTile9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile9.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile9.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile9.UseSelectable = True
        '
        'MetroTile7
        '
        Me.MetroTile7.ActiveControl = Nothing
        Me.MetroTile7.Location = New System.Drawing.Point(23, 327)
        Me.MetroTile7.Name = "MetroTile7"
        Me.MetroTile7.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile7.Style = MetroFramework.MetroColorStyle.Brown
        Me.MetroTile7.TabIndex = 19
        Me.MetroTile7.Text = "Relax"
        Me.MetroTile7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile7.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile7.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile7.UseSelectable = True
        '
        'MetroTile8
        '
        Me.MetroTile8.ActiveControl = Nothing
        Me.MetroTile8.Location = New System.Drawing.Point(23, 398)
        Me.MetroTile8.Name = "MetroTile8"
        Me.MetroTile8.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile8.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTile8.TabIndex = 16
        Me.MetroTile8.Text = "Help"
        Me.MetroTile8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile8.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile8.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile8.UseSelectable = True
        '
        'MetroTile6
        '
        Me.MetroTile6.ActiveControl = Nothing
        Me.MetroTile6.Location = New System.Drawing.Point(377, 398)
        Me.MetroTile6.Name = "MetroTile6"
        Me.MetroTile6.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile6.Style = MetroFramework.MetroColorStyle.Silver
        Me.MetroTile6.TabIndex = 14
        Me.MetroTile6.Text = "About"
        Me.MetroTile6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile6.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile6.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile6.UseSelectable = True
        '
        'MetroTile5
        '
        Me.MetroTile5.ActiveControl = Nothing
        Me.MetroTile5.Location = New System.Drawing.Point(377, 88)
        Me.MetroTile5.Name = "MetroTile5"
        Me.MetroTile5.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile5.Style = MetroFramework.MetroColorStyle.Green
        Me.MetroTile5.TabIndex = 13
        Me.MetroTile5.Text = "Flash Cards"
        Me.MetroTile5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile5.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile5.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile5.UseSelectable = True
        '
        'MetroTile4
        '
        Me.MetroTile4.ActiveControl = Nothing
        Me.MetroTile4.Location = New System.Drawing.Point(23, 167)
        Me.MetroTile4.Name = "MetroTile4"
        Me.MetroTile4.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile4.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroTile4.TabIndex = 12
        Me.MetroTile4.Text = "Prioritize"
        Me.MetroTile4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile4.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile4.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile4.UseSelectable = True
        '
        'MetroTile3
        '
        Me.MetroTile3.ActiveControl = Nothing
        Me.MetroTile3.Location = New System.Drawing.Point(198, 167)
        Me.MetroTile3.Name = "MetroTile3"
        Me.MetroTile3.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile3.Style = MetroFramework.MetroColorStyle.Lime
        Me.MetroTile3.TabIndex = 11
        Me.MetroTile3.Text = "ToDo List"
        Me.MetroTile3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MetroTile3.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile3.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile3.UseSelectable = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.LightSkyBlue
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(200, 90)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(35, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'MetroTile2
        '
        Me.MetroTile2.ActiveControl = Nothing
        Me.MetroTile2.Location = New System.Drawing.Point(198, 88)
        Me.MetroTile2.Name = "MetroTile2"
        Me.MetroTile2.Size = New System.Drawing.Size(148, 36)
        Me.MetroTile2.Style = MetroFramework.MetroColorStyle.Red
        Me.MetroTile2.TabIndex = 10
        Me.MetroTile2.Text = "CompLock"
        Me.MetroTile2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.MetroTile2.TileImage = My.Resources.Resources.iconshielduac256
        Me.MetroTile2.TileTextFontSize = MetroFramework.MetroTileTextSize.Tall
        Me.MetroTile2.UseSelectable = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 3500
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(548, 481)
        Me.Controls.Add(Me.RadButton4)
        Me.Controls.Add(Me.RadButton3)
        Me.Controls.Add(Me.RadButton1)
        Me.Controls.Add(Me.RadTitleBar1)
        Me.Controls.Add(Me.RadPanorama1)
        Me.Controls.Add(Me.MetroTile14)
        Me.Controls.Add(Me.MetroTile13)
        Me.Controls.Add(Me.MetroTile12)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.MetroTile11)
        Me.Controls.Add(Me.MetroTile10)
        Me.Controls.Add(Me.MetroTile9)
        Me.Controls.Add(Me.MetroTile7)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.MetroTile8)
        Me.Controls.Add(Me.MetroTile6)
        Me.Controls.Add(Me.MetroTile5)
        Me.Controls.Add(Me.MetroTile4)
        Me.Controls.Add(Me.MetroTile3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MetroTile2)
        Me.Controls.Add(Me.MetroTile1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Productivity"
        CType(Me.RadTitleBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPanorama1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents MetroTile1 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile2 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile3 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile4 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile5 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile6 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile8 As MetroFramework.Controls.MetroTile
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MetroTile7 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile9 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile10 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile11 As MetroFramework.Controls.MetroTile
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents MetroTile12 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile13 As MetroFramework.Controls.MetroTile
    Friend WithEvents MetroTile14 As MetroFramework.Controls.MetroTile
    Friend WithEvents RadPanorama1 As Telerik.WinControls.UI.RadPanorama
    Friend WithEvents TileGroupElement1 As Telerik.WinControls.UI.TileGroupElement
    Friend WithEvents RadTileElement1 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents TileGroupElement2 As Telerik.WinControls.UI.TileGroupElement
    Friend WithEvents RadTileElement3 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents RadTileElement4 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents RadTileElement5 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents TelerikMetroTheme1 As Telerik.WinControls.Themes.TelerikMetroTheme
    Friend WithEvents RadTitleBar1 As Telerik.WinControls.UI.RadTitleBar
    Friend WithEvents Office2013LightTheme1 As Telerik.WinControls.Themes.Office2013LightTheme
    Friend WithEvents TileGroupElement3 As Telerik.WinControls.UI.TileGroupElement
    Friend WithEvents RadTileElement6 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents RadTileElement7 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents TileGroupElement4 As Telerik.WinControls.UI.TileGroupElement
    Friend WithEvents RadTileElement8 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents RadTileElement9 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents RadTileElement10 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents RadButton1 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton3 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton4 As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadTileElement11 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents RadTileElement12 As Telerik.WinControls.UI.RadTileElement
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

End Class
