<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmContatos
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
        Dim DesignerRectTracker1 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker2 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker3 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker4 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker5 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker6 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker7 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker8 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker9 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker10 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker11 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker12 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker13 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker14 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker15 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker16 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker17 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker18 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker19 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker20 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker21 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker22 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker23 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker24 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker25 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker26 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker27 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker28 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker29 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker30 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker31 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker32 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker33 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker34 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker35 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker36 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker37 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker38 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker39 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker40 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker41 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker42 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker43 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker44 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker45 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker46 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker47 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker48 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker49 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker50 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker51 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker52 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker53 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker54 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker55 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim DesignerRectTracker56 As CButtonLib.DesignerRectTracker = New CButtonLib.DesignerRectTracker
        Dim cBlendItems1 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems2 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems3 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems4 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems5 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems6 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems7 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems8 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems9 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems10 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems11 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems12 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems13 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems14 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems15 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems16 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems17 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems18 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems19 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems20 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems21 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems22 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems23 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems24 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems25 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems26 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems27 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim cBlendItems28 As CButtonLib.cBlendItems = New CButtonLib.cBlendItems
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmContatos))
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.lblLetter = New System.Windows.Forms.Label
        Me.dgv1 = New System.Windows.Forms.DataGridView
        Me.cbtnY = New CButtonLib.CButton
        Me.cbtnX = New CButtonLib.CButton
        Me.cbtnW = New CButtonLib.CButton
        Me.cbtnV = New CButtonLib.CButton
        Me.cbtnU = New CButtonLib.CButton
        Me.cbtnT = New CButtonLib.CButton
        Me.cbtnS = New CButtonLib.CButton
        Me.cbtnR = New CButtonLib.CButton
        Me.cbtnQ = New CButtonLib.CButton
        Me.cbtnP = New CButtonLib.CButton
        Me.cbtnO = New CButtonLib.CButton
        Me.cbtnN = New CButtonLib.CButton
        Me.cbtnM = New CButtonLib.CButton
        Me.cbtnL = New CButtonLib.CButton
        Me.cbtnK = New CButtonLib.CButton
        Me.cbtnJ = New CButtonLib.CButton
        Me.cbtnI = New CButtonLib.CButton
        Me.cbtnH = New CButtonLib.CButton
        Me.cbtnG = New CButtonLib.CButton
        Me.cbtnF = New CButtonLib.CButton
        Me.cbtnE = New CButtonLib.CButton
        Me.cbtnD = New CButtonLib.CButton
        Me.cbtnC = New CButtonLib.CButton
        Me.cbtnB = New CButtonLib.CButton
        Me.cbtnA = New CButtonLib.CButton
        Me.cbtnZ = New CButtonLib.CButton
        Me.cbtnAll = New CButtonLib.CButton
        Me.gtb1 = New gTrackBar.gTrackBar
        Me.cbtnAddContact = New CButtonLib.CButton
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColEmail = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPhoneNumber = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnlMain.SuspendLayout()
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlMain.Controls.Add(Me.lblLetter)
        Me.pnlMain.Controls.Add(Me.dgv1)
        Me.pnlMain.Controls.Add(Me.cbtnY)
        Me.pnlMain.Controls.Add(Me.cbtnX)
        Me.pnlMain.Controls.Add(Me.cbtnW)
        Me.pnlMain.Controls.Add(Me.cbtnV)
        Me.pnlMain.Controls.Add(Me.cbtnU)
        Me.pnlMain.Controls.Add(Me.cbtnT)
        Me.pnlMain.Controls.Add(Me.cbtnS)
        Me.pnlMain.Controls.Add(Me.cbtnR)
        Me.pnlMain.Controls.Add(Me.cbtnQ)
        Me.pnlMain.Controls.Add(Me.cbtnP)
        Me.pnlMain.Controls.Add(Me.cbtnO)
        Me.pnlMain.Controls.Add(Me.cbtnN)
        Me.pnlMain.Controls.Add(Me.cbtnM)
        Me.pnlMain.Controls.Add(Me.cbtnL)
        Me.pnlMain.Controls.Add(Me.cbtnK)
        Me.pnlMain.Controls.Add(Me.cbtnJ)
        Me.pnlMain.Controls.Add(Me.cbtnI)
        Me.pnlMain.Controls.Add(Me.cbtnH)
        Me.pnlMain.Controls.Add(Me.cbtnG)
        Me.pnlMain.Controls.Add(Me.cbtnF)
        Me.pnlMain.Controls.Add(Me.cbtnE)
        Me.pnlMain.Controls.Add(Me.cbtnD)
        Me.pnlMain.Controls.Add(Me.cbtnC)
        Me.pnlMain.Controls.Add(Me.cbtnB)
        Me.pnlMain.Controls.Add(Me.cbtnA)
        Me.pnlMain.Controls.Add(Me.cbtnZ)
        Me.pnlMain.Controls.Add(Me.cbtnAll)
        Me.pnlMain.Controls.Add(Me.gtb1)
        Me.pnlMain.Location = New System.Drawing.Point(0, 27)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(631, 522)
        Me.pnlMain.TabIndex = 0
        '
        'lblLetter
        '
        Me.lblLetter.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLetter.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblLetter.Location = New System.Drawing.Point(265, 62)
        Me.lblLetter.Name = "lblLetter"
        Me.lblLetter.Size = New System.Drawing.Size(103, 61)
        Me.lblLetter.TabIndex = 29
        Me.lblLetter.Text = "Tudos"
        Me.lblLetter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgv1
        '
        Me.dgv1.AllowUserToAddRows = False
        Me.dgv1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgv1.BackgroundColor = System.Drawing.Color.RoyalBlue
        Me.dgv1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dgv1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColName, Me.ColEmail, Me.ColPhoneNumber})
        Me.dgv1.Location = New System.Drawing.Point(3, 133)
        Me.dgv1.MultiSelect = False
        Me.dgv1.Name = "dgv1"
        Me.dgv1.ReadOnly = True
        Me.dgv1.RowHeadersVisible = False
        Me.dgv1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgv1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgv1.Size = New System.Drawing.Size(620, 382)
        Me.dgv1.TabIndex = 28
        '
        'cbtnY
        '
        DesignerRectTracker1.IsActive = False
        DesignerRectTracker1.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker1.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnY.CenterPtTracker = DesignerRectTracker1
        cBlendItems1.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems1.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnY.ColorFillBlend = cBlendItems1
        Me.cbtnY.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnY.Corners.All = CType(-1, Short)
        Me.cbtnY.Corners.LowerLeft = CType(6, Short)
        Me.cbtnY.Corners.LowerRight = CType(6, Short)
        Me.cbtnY.Corners.UpperLeft = CType(0, Short)
        Me.cbtnY.Corners.UpperRight = CType(0, Short)
        Me.cbtnY.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnY.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnY.FocalPoints.CenterPtX = 0.45!
        Me.cbtnY.FocalPoints.CenterPtY = 0.5416667!
        Me.cbtnY.FocalPoints.FocusPtX = 0.0!
        Me.cbtnY.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker2.IsActive = False
        DesignerRectTracker2.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker2.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnY.FocusPtTracker = DesignerRectTracker2
        Me.cbtnY.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnY.ForeColor = System.Drawing.Color.White
        Me.cbtnY.Image = Nothing
        Me.cbtnY.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnY.ImageIndex = 0
        Me.cbtnY.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnY.Location = New System.Drawing.Point(575, 36)
        Me.cbtnY.Name = "cbtnY"
        Me.cbtnY.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnY.SideImage = Nothing
        Me.cbtnY.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnY.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnY.Size = New System.Drawing.Size(20, 24)
        Me.cbtnY.TabIndex = 27
        Me.cbtnY.Text = "Y"
        Me.cbtnY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnY.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnY.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnY.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnY.UseMnemonic = True
        '
        'cbtnX
        '
        DesignerRectTracker3.IsActive = False
        DesignerRectTracker3.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker3.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnX.CenterPtTracker = DesignerRectTracker3
        cBlendItems2.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems2.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnX.ColorFillBlend = cBlendItems2
        Me.cbtnX.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnX.Corners.All = CType(-1, Short)
        Me.cbtnX.Corners.LowerLeft = CType(6, Short)
        Me.cbtnX.Corners.LowerRight = CType(6, Short)
        Me.cbtnX.Corners.UpperLeft = CType(0, Short)
        Me.cbtnX.Corners.UpperRight = CType(0, Short)
        Me.cbtnX.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnX.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnX.FocalPoints.CenterPtX = 0.25!
        Me.cbtnX.FocalPoints.CenterPtY = 0.5416667!
        Me.cbtnX.FocalPoints.FocusPtX = 0.0!
        Me.cbtnX.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker4.IsActive = True
        DesignerRectTracker4.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker4.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnX.FocusPtTracker = DesignerRectTracker4
        Me.cbtnX.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnX.ForeColor = System.Drawing.Color.White
        Me.cbtnX.Image = Nothing
        Me.cbtnX.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnX.ImageIndex = 0
        Me.cbtnX.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnX.Location = New System.Drawing.Point(553, 36)
        Me.cbtnX.Name = "cbtnX"
        Me.cbtnX.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnX.SideImage = Nothing
        Me.cbtnX.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnX.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnX.Size = New System.Drawing.Size(20, 24)
        Me.cbtnX.TabIndex = 26
        Me.cbtnX.Text = "X"
        Me.cbtnX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnX.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnX.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnX.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnX.UseMnemonic = True
        '
        'cbtnW
        '
        DesignerRectTracker5.IsActive = False
        DesignerRectTracker5.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker5.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnW.CenterPtTracker = DesignerRectTracker5
        cBlendItems3.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems3.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnW.ColorFillBlend = cBlendItems3
        Me.cbtnW.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnW.Corners.All = CType(-1, Short)
        Me.cbtnW.Corners.LowerLeft = CType(6, Short)
        Me.cbtnW.Corners.LowerRight = CType(6, Short)
        Me.cbtnW.Corners.UpperLeft = CType(0, Short)
        Me.cbtnW.Corners.UpperRight = CType(0, Short)
        Me.cbtnW.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnW.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnW.FocalPoints.CenterPtX = 0.5!
        Me.cbtnW.FocalPoints.CenterPtY = 0.375!
        Me.cbtnW.FocalPoints.FocusPtX = 0.0!
        Me.cbtnW.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker6.IsActive = False
        DesignerRectTracker6.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker6.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnW.FocusPtTracker = DesignerRectTracker6
        Me.cbtnW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnW.ForeColor = System.Drawing.Color.White
        Me.cbtnW.Image = Nothing
        Me.cbtnW.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnW.ImageIndex = 0
        Me.cbtnW.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnW.Location = New System.Drawing.Point(530, 36)
        Me.cbtnW.Name = "cbtnW"
        Me.cbtnW.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnW.SideImage = Nothing
        Me.cbtnW.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnW.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnW.Size = New System.Drawing.Size(20, 24)
        Me.cbtnW.TabIndex = 25
        Me.cbtnW.Text = "W"
        Me.cbtnW.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnW.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnW.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnW.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnW.UseMnemonic = True
        '
        'cbtnV
        '
        DesignerRectTracker7.IsActive = False
        DesignerRectTracker7.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker7.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnV.CenterPtTracker = DesignerRectTracker7
        cBlendItems4.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems4.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnV.ColorFillBlend = cBlendItems4
        Me.cbtnV.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnV.Corners.All = CType(-1, Short)
        Me.cbtnV.Corners.LowerLeft = CType(6, Short)
        Me.cbtnV.Corners.LowerRight = CType(6, Short)
        Me.cbtnV.Corners.UpperLeft = CType(0, Short)
        Me.cbtnV.Corners.UpperRight = CType(0, Short)
        Me.cbtnV.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnV.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnV.FocalPoints.CenterPtX = 0.5!
        Me.cbtnV.FocalPoints.CenterPtY = 0.5!
        Me.cbtnV.FocalPoints.FocusPtX = 0.0!
        Me.cbtnV.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker8.IsActive = False
        DesignerRectTracker8.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker8.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnV.FocusPtTracker = DesignerRectTracker8
        Me.cbtnV.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnV.ForeColor = System.Drawing.Color.White
        Me.cbtnV.Image = Nothing
        Me.cbtnV.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnV.ImageIndex = 0
        Me.cbtnV.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnV.Location = New System.Drawing.Point(508, 36)
        Me.cbtnV.Name = "cbtnV"
        Me.cbtnV.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnV.SideImage = Nothing
        Me.cbtnV.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnV.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnV.Size = New System.Drawing.Size(20, 24)
        Me.cbtnV.TabIndex = 24
        Me.cbtnV.Text = "V"
        Me.cbtnV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnV.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnV.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnV.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnV.UseMnemonic = True
        '
        'cbtnU
        '
        DesignerRectTracker9.IsActive = False
        DesignerRectTracker9.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker9.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnU.CenterPtTracker = DesignerRectTracker9
        cBlendItems5.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems5.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnU.ColorFillBlend = cBlendItems5
        Me.cbtnU.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnU.Corners.All = CType(-1, Short)
        Me.cbtnU.Corners.LowerLeft = CType(6, Short)
        Me.cbtnU.Corners.LowerRight = CType(6, Short)
        Me.cbtnU.Corners.UpperLeft = CType(0, Short)
        Me.cbtnU.Corners.UpperRight = CType(0, Short)
        Me.cbtnU.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnU.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnU.FocalPoints.CenterPtX = 0.5!
        Me.cbtnU.FocalPoints.CenterPtY = 0.5!
        Me.cbtnU.FocalPoints.FocusPtX = 0.0!
        Me.cbtnU.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker10.IsActive = False
        DesignerRectTracker10.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker10.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnU.FocusPtTracker = DesignerRectTracker10
        Me.cbtnU.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnU.ForeColor = System.Drawing.Color.White
        Me.cbtnU.Image = Nothing
        Me.cbtnU.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnU.ImageIndex = 0
        Me.cbtnU.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnU.Location = New System.Drawing.Point(485, 36)
        Me.cbtnU.Name = "cbtnU"
        Me.cbtnU.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnU.SideImage = Nothing
        Me.cbtnU.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnU.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnU.Size = New System.Drawing.Size(20, 24)
        Me.cbtnU.TabIndex = 23
        Me.cbtnU.Text = "U"
        Me.cbtnU.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnU.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnU.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnU.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnU.UseMnemonic = True
        '
        'cbtnT
        '
        DesignerRectTracker11.IsActive = False
        DesignerRectTracker11.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker11.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnT.CenterPtTracker = DesignerRectTracker11
        cBlendItems6.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems6.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnT.ColorFillBlend = cBlendItems6
        Me.cbtnT.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnT.Corners.All = CType(-1, Short)
        Me.cbtnT.Corners.LowerLeft = CType(6, Short)
        Me.cbtnT.Corners.LowerRight = CType(6, Short)
        Me.cbtnT.Corners.UpperLeft = CType(0, Short)
        Me.cbtnT.Corners.UpperRight = CType(0, Short)
        Me.cbtnT.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnT.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnT.FocalPoints.CenterPtX = 0.6!
        Me.cbtnT.FocalPoints.CenterPtY = 0.5416667!
        Me.cbtnT.FocalPoints.FocusPtX = 0.0!
        Me.cbtnT.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker12.IsActive = False
        DesignerRectTracker12.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker12.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnT.FocusPtTracker = DesignerRectTracker12
        Me.cbtnT.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnT.ForeColor = System.Drawing.Color.White
        Me.cbtnT.Image = Nothing
        Me.cbtnT.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnT.ImageIndex = 0
        Me.cbtnT.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnT.Location = New System.Drawing.Point(462, 36)
        Me.cbtnT.Name = "cbtnT"
        Me.cbtnT.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnT.SideImage = Nothing
        Me.cbtnT.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnT.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnT.Size = New System.Drawing.Size(20, 24)
        Me.cbtnT.TabIndex = 22
        Me.cbtnT.Text = "T"
        Me.cbtnT.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnT.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnT.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnT.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnT.UseMnemonic = True
        '
        'cbtnS
        '
        DesignerRectTracker13.IsActive = False
        DesignerRectTracker13.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker13.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnS.CenterPtTracker = DesignerRectTracker13
        cBlendItems7.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems7.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnS.ColorFillBlend = cBlendItems7
        Me.cbtnS.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnS.Corners.All = CType(-1, Short)
        Me.cbtnS.Corners.LowerLeft = CType(6, Short)
        Me.cbtnS.Corners.LowerRight = CType(6, Short)
        Me.cbtnS.Corners.UpperLeft = CType(0, Short)
        Me.cbtnS.Corners.UpperRight = CType(0, Short)
        Me.cbtnS.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnS.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnS.FocalPoints.CenterPtX = 0.5!
        Me.cbtnS.FocalPoints.CenterPtY = 0.5!
        Me.cbtnS.FocalPoints.FocusPtX = 0.0!
        Me.cbtnS.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker14.IsActive = False
        DesignerRectTracker14.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker14.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnS.FocusPtTracker = DesignerRectTracker14
        Me.cbtnS.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnS.ForeColor = System.Drawing.Color.White
        Me.cbtnS.Image = Nothing
        Me.cbtnS.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnS.ImageIndex = 0
        Me.cbtnS.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnS.Location = New System.Drawing.Point(439, 36)
        Me.cbtnS.Name = "cbtnS"
        Me.cbtnS.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnS.SideImage = Nothing
        Me.cbtnS.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnS.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnS.Size = New System.Drawing.Size(20, 24)
        Me.cbtnS.TabIndex = 21
        Me.cbtnS.Text = "S"
        Me.cbtnS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnS.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnS.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnS.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnS.UseMnemonic = True
        '
        'cbtnR
        '
        DesignerRectTracker15.IsActive = False
        DesignerRectTracker15.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker15.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnR.CenterPtTracker = DesignerRectTracker15
        cBlendItems8.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems8.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnR.ColorFillBlend = cBlendItems8
        Me.cbtnR.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnR.Corners.All = CType(-1, Short)
        Me.cbtnR.Corners.LowerLeft = CType(6, Short)
        Me.cbtnR.Corners.LowerRight = CType(6, Short)
        Me.cbtnR.Corners.UpperLeft = CType(0, Short)
        Me.cbtnR.Corners.UpperRight = CType(0, Short)
        Me.cbtnR.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnR.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnR.FocalPoints.CenterPtX = 0.5!
        Me.cbtnR.FocalPoints.CenterPtY = 0.5!
        Me.cbtnR.FocalPoints.FocusPtX = 0.0!
        Me.cbtnR.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker16.IsActive = False
        DesignerRectTracker16.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker16.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnR.FocusPtTracker = DesignerRectTracker16
        Me.cbtnR.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnR.ForeColor = System.Drawing.Color.White
        Me.cbtnR.Image = Nothing
        Me.cbtnR.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnR.ImageIndex = 0
        Me.cbtnR.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnR.Location = New System.Drawing.Point(416, 36)
        Me.cbtnR.Name = "cbtnR"
        Me.cbtnR.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnR.SideImage = Nothing
        Me.cbtnR.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnR.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnR.Size = New System.Drawing.Size(20, 24)
        Me.cbtnR.TabIndex = 20
        Me.cbtnR.Text = "R"
        Me.cbtnR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnR.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnR.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnR.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnR.UseMnemonic = True
        '
        'cbtnQ
        '
        DesignerRectTracker17.IsActive = False
        DesignerRectTracker17.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker17.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnQ.CenterPtTracker = DesignerRectTracker17
        cBlendItems9.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems9.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnQ.ColorFillBlend = cBlendItems9
        Me.cbtnQ.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnQ.Corners.All = CType(-1, Short)
        Me.cbtnQ.Corners.LowerLeft = CType(6, Short)
        Me.cbtnQ.Corners.LowerRight = CType(6, Short)
        Me.cbtnQ.Corners.UpperLeft = CType(0, Short)
        Me.cbtnQ.Corners.UpperRight = CType(0, Short)
        Me.cbtnQ.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnQ.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnQ.FocalPoints.CenterPtX = 0.5!
        Me.cbtnQ.FocalPoints.CenterPtY = 0.5!
        Me.cbtnQ.FocalPoints.FocusPtX = 0.0!
        Me.cbtnQ.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker18.IsActive = False
        DesignerRectTracker18.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker18.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnQ.FocusPtTracker = DesignerRectTracker18
        Me.cbtnQ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnQ.ForeColor = System.Drawing.Color.White
        Me.cbtnQ.Image = Nothing
        Me.cbtnQ.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnQ.ImageIndex = 0
        Me.cbtnQ.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnQ.Location = New System.Drawing.Point(393, 36)
        Me.cbtnQ.Name = "cbtnQ"
        Me.cbtnQ.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnQ.SideImage = Nothing
        Me.cbtnQ.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnQ.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnQ.Size = New System.Drawing.Size(20, 24)
        Me.cbtnQ.TabIndex = 19
        Me.cbtnQ.Text = "Q"
        Me.cbtnQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnQ.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnQ.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnQ.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnQ.UseMnemonic = True
        '
        'cbtnP
        '
        DesignerRectTracker19.IsActive = False
        DesignerRectTracker19.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker19.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnP.CenterPtTracker = DesignerRectTracker19
        cBlendItems10.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems10.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnP.ColorFillBlend = cBlendItems10
        Me.cbtnP.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnP.Corners.All = CType(-1, Short)
        Me.cbtnP.Corners.LowerLeft = CType(6, Short)
        Me.cbtnP.Corners.LowerRight = CType(6, Short)
        Me.cbtnP.Corners.UpperLeft = CType(0, Short)
        Me.cbtnP.Corners.UpperRight = CType(0, Short)
        Me.cbtnP.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnP.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnP.FocalPoints.CenterPtX = 0.7!
        Me.cbtnP.FocalPoints.CenterPtY = 0.5416667!
        Me.cbtnP.FocalPoints.FocusPtX = 0.0!
        Me.cbtnP.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker20.IsActive = False
        DesignerRectTracker20.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker20.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnP.FocusPtTracker = DesignerRectTracker20
        Me.cbtnP.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnP.ForeColor = System.Drawing.Color.White
        Me.cbtnP.Image = Nothing
        Me.cbtnP.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnP.ImageIndex = 0
        Me.cbtnP.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnP.Location = New System.Drawing.Point(371, 36)
        Me.cbtnP.Name = "cbtnP"
        Me.cbtnP.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnP.SideImage = Nothing
        Me.cbtnP.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnP.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnP.Size = New System.Drawing.Size(20, 24)
        Me.cbtnP.TabIndex = 18
        Me.cbtnP.Text = "P"
        Me.cbtnP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnP.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnP.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnP.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnP.UseMnemonic = True
        '
        'cbtnO
        '
        DesignerRectTracker21.IsActive = False
        DesignerRectTracker21.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker21.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnO.CenterPtTracker = DesignerRectTracker21
        cBlendItems11.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems11.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnO.ColorFillBlend = cBlendItems11
        Me.cbtnO.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnO.Corners.All = CType(-1, Short)
        Me.cbtnO.Corners.LowerLeft = CType(6, Short)
        Me.cbtnO.Corners.LowerRight = CType(6, Short)
        Me.cbtnO.Corners.UpperLeft = CType(0, Short)
        Me.cbtnO.Corners.UpperRight = CType(0, Short)
        Me.cbtnO.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnO.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnO.FocalPoints.CenterPtX = 0.45!
        Me.cbtnO.FocalPoints.CenterPtY = 0.4583333!
        Me.cbtnO.FocalPoints.FocusPtX = 0.0!
        Me.cbtnO.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker22.IsActive = False
        DesignerRectTracker22.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker22.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnO.FocusPtTracker = DesignerRectTracker22
        Me.cbtnO.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnO.ForeColor = System.Drawing.Color.White
        Me.cbtnO.Image = Nothing
        Me.cbtnO.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnO.ImageIndex = 0
        Me.cbtnO.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnO.Location = New System.Drawing.Point(349, 36)
        Me.cbtnO.Name = "cbtnO"
        Me.cbtnO.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnO.SideImage = Nothing
        Me.cbtnO.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnO.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnO.Size = New System.Drawing.Size(20, 24)
        Me.cbtnO.TabIndex = 17
        Me.cbtnO.Text = "O"
        Me.cbtnO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnO.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnO.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnO.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnO.UseMnemonic = True
        '
        'cbtnN
        '
        DesignerRectTracker23.IsActive = False
        DesignerRectTracker23.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker23.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnN.CenterPtTracker = DesignerRectTracker23
        cBlendItems12.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems12.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnN.ColorFillBlend = cBlendItems12
        Me.cbtnN.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnN.Corners.All = CType(-1, Short)
        Me.cbtnN.Corners.LowerLeft = CType(6, Short)
        Me.cbtnN.Corners.LowerRight = CType(6, Short)
        Me.cbtnN.Corners.UpperLeft = CType(0, Short)
        Me.cbtnN.Corners.UpperRight = CType(0, Short)
        Me.cbtnN.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnN.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnN.FocalPoints.CenterPtX = 0.4!
        Me.cbtnN.FocalPoints.CenterPtY = 0.2916667!
        Me.cbtnN.FocalPoints.FocusPtX = 0.0!
        Me.cbtnN.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker24.IsActive = False
        DesignerRectTracker24.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker24.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnN.FocusPtTracker = DesignerRectTracker24
        Me.cbtnN.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnN.ForeColor = System.Drawing.Color.White
        Me.cbtnN.Image = Nothing
        Me.cbtnN.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnN.ImageIndex = 0
        Me.cbtnN.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnN.Location = New System.Drawing.Point(326, 36)
        Me.cbtnN.Name = "cbtnN"
        Me.cbtnN.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnN.SideImage = Nothing
        Me.cbtnN.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnN.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnN.Size = New System.Drawing.Size(20, 24)
        Me.cbtnN.TabIndex = 16
        Me.cbtnN.Text = "N"
        Me.cbtnN.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnN.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnN.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnN.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnN.UseMnemonic = True
        '
        'cbtnM
        '
        DesignerRectTracker25.IsActive = False
        DesignerRectTracker25.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker25.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnM.CenterPtTracker = DesignerRectTracker25
        cBlendItems13.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems13.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnM.ColorFillBlend = cBlendItems13
        Me.cbtnM.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnM.Corners.All = CType(-1, Short)
        Me.cbtnM.Corners.LowerLeft = CType(6, Short)
        Me.cbtnM.Corners.LowerRight = CType(6, Short)
        Me.cbtnM.Corners.UpperLeft = CType(0, Short)
        Me.cbtnM.Corners.UpperRight = CType(0, Short)
        Me.cbtnM.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnM.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnM.FocalPoints.CenterPtX = 1.0!
        Me.cbtnM.FocalPoints.CenterPtY = 0.4166667!
        Me.cbtnM.FocalPoints.FocusPtX = 0.0!
        Me.cbtnM.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker26.IsActive = False
        DesignerRectTracker26.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker26.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnM.FocusPtTracker = DesignerRectTracker26
        Me.cbtnM.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnM.ForeColor = System.Drawing.Color.White
        Me.cbtnM.Image = Nothing
        Me.cbtnM.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnM.ImageIndex = 0
        Me.cbtnM.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnM.Location = New System.Drawing.Point(304, 36)
        Me.cbtnM.Name = "cbtnM"
        Me.cbtnM.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnM.SideImage = Nothing
        Me.cbtnM.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnM.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnM.Size = New System.Drawing.Size(20, 24)
        Me.cbtnM.TabIndex = 15
        Me.cbtnM.Text = "M"
        Me.cbtnM.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnM.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnM.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnM.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnM.UseMnemonic = True
        '
        'cbtnL
        '
        DesignerRectTracker27.IsActive = False
        DesignerRectTracker27.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker27.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnL.CenterPtTracker = DesignerRectTracker27
        cBlendItems14.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems14.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnL.ColorFillBlend = cBlendItems14
        Me.cbtnL.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnL.Corners.All = CType(-1, Short)
        Me.cbtnL.Corners.LowerLeft = CType(6, Short)
        Me.cbtnL.Corners.LowerRight = CType(6, Short)
        Me.cbtnL.Corners.UpperLeft = CType(0, Short)
        Me.cbtnL.Corners.UpperRight = CType(0, Short)
        Me.cbtnL.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnL.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnL.FocalPoints.CenterPtX = 0.5!
        Me.cbtnL.FocalPoints.CenterPtY = 0.5!
        Me.cbtnL.FocalPoints.FocusPtX = 0.0!
        Me.cbtnL.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker28.IsActive = False
        DesignerRectTracker28.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker28.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnL.FocusPtTracker = DesignerRectTracker28
        Me.cbtnL.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnL.ForeColor = System.Drawing.Color.White
        Me.cbtnL.Image = Nothing
        Me.cbtnL.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnL.ImageIndex = 0
        Me.cbtnL.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnL.Location = New System.Drawing.Point(281, 36)
        Me.cbtnL.Name = "cbtnL"
        Me.cbtnL.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnL.SideImage = Nothing
        Me.cbtnL.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnL.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnL.Size = New System.Drawing.Size(20, 24)
        Me.cbtnL.TabIndex = 14
        Me.cbtnL.Text = "L"
        Me.cbtnL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnL.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnL.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnL.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnL.UseMnemonic = True
        '
        'cbtnK
        '
        DesignerRectTracker29.IsActive = False
        DesignerRectTracker29.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker29.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnK.CenterPtTracker = DesignerRectTracker29
        cBlendItems15.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems15.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnK.ColorFillBlend = cBlendItems15
        Me.cbtnK.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnK.Corners.All = CType(-1, Short)
        Me.cbtnK.Corners.LowerLeft = CType(6, Short)
        Me.cbtnK.Corners.LowerRight = CType(6, Short)
        Me.cbtnK.Corners.UpperLeft = CType(0, Short)
        Me.cbtnK.Corners.UpperRight = CType(0, Short)
        Me.cbtnK.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnK.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnK.FocalPoints.CenterPtX = 0.5!
        Me.cbtnK.FocalPoints.CenterPtY = 0.5!
        Me.cbtnK.FocalPoints.FocusPtX = 0.0!
        Me.cbtnK.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker30.IsActive = False
        DesignerRectTracker30.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker30.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnK.FocusPtTracker = DesignerRectTracker30
        Me.cbtnK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnK.ForeColor = System.Drawing.Color.White
        Me.cbtnK.Image = Nothing
        Me.cbtnK.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnK.ImageIndex = 0
        Me.cbtnK.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnK.Location = New System.Drawing.Point(259, 36)
        Me.cbtnK.Name = "cbtnK"
        Me.cbtnK.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnK.SideImage = Nothing
        Me.cbtnK.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnK.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnK.Size = New System.Drawing.Size(20, 24)
        Me.cbtnK.TabIndex = 13
        Me.cbtnK.Text = "K"
        Me.cbtnK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnK.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnK.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnK.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnK.UseMnemonic = True
        '
        'cbtnJ
        '
        DesignerRectTracker31.IsActive = False
        DesignerRectTracker31.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker31.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnJ.CenterPtTracker = DesignerRectTracker31
        cBlendItems16.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems16.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnJ.ColorFillBlend = cBlendItems16
        Me.cbtnJ.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnJ.Corners.All = CType(-1, Short)
        Me.cbtnJ.Corners.LowerLeft = CType(6, Short)
        Me.cbtnJ.Corners.LowerRight = CType(6, Short)
        Me.cbtnJ.Corners.UpperLeft = CType(0, Short)
        Me.cbtnJ.Corners.UpperRight = CType(0, Short)
        Me.cbtnJ.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnJ.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnJ.FocalPoints.CenterPtX = 0.55!
        Me.cbtnJ.FocalPoints.CenterPtY = 0.5!
        Me.cbtnJ.FocalPoints.FocusPtX = 0.0!
        Me.cbtnJ.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker32.IsActive = False
        DesignerRectTracker32.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker32.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnJ.FocusPtTracker = DesignerRectTracker32
        Me.cbtnJ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnJ.ForeColor = System.Drawing.Color.White
        Me.cbtnJ.Image = Nothing
        Me.cbtnJ.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnJ.ImageIndex = 0
        Me.cbtnJ.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnJ.Location = New System.Drawing.Point(236, 36)
        Me.cbtnJ.Name = "cbtnJ"
        Me.cbtnJ.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnJ.SideImage = Nothing
        Me.cbtnJ.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnJ.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnJ.Size = New System.Drawing.Size(20, 24)
        Me.cbtnJ.TabIndex = 12
        Me.cbtnJ.Text = "J"
        Me.cbtnJ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnJ.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnJ.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnJ.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnJ.UseMnemonic = True
        '
        'cbtnI
        '
        DesignerRectTracker33.IsActive = True
        DesignerRectTracker33.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker33.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnI.CenterPtTracker = DesignerRectTracker33
        cBlendItems17.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems17.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnI.ColorFillBlend = cBlendItems17
        Me.cbtnI.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnI.Corners.All = CType(-1, Short)
        Me.cbtnI.Corners.LowerLeft = CType(6, Short)
        Me.cbtnI.Corners.LowerRight = CType(6, Short)
        Me.cbtnI.Corners.UpperLeft = CType(0, Short)
        Me.cbtnI.Corners.UpperRight = CType(0, Short)
        Me.cbtnI.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnI.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnI.FocalPoints.CenterPtX = 0.7!
        Me.cbtnI.FocalPoints.CenterPtY = 0.4583333!
        Me.cbtnI.FocalPoints.FocusPtX = 0.0!
        Me.cbtnI.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker34.IsActive = False
        DesignerRectTracker34.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker34.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnI.FocusPtTracker = DesignerRectTracker34
        Me.cbtnI.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnI.ForeColor = System.Drawing.Color.White
        Me.cbtnI.Image = Nothing
        Me.cbtnI.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnI.ImageIndex = 0
        Me.cbtnI.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnI.Location = New System.Drawing.Point(214, 36)
        Me.cbtnI.Name = "cbtnI"
        Me.cbtnI.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnI.SideImage = Nothing
        Me.cbtnI.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnI.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnI.Size = New System.Drawing.Size(20, 24)
        Me.cbtnI.TabIndex = 11
        Me.cbtnI.Text = "I"
        Me.cbtnI.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnI.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnI.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnI.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnI.UseMnemonic = True
        '
        'cbtnH
        '
        DesignerRectTracker35.IsActive = False
        DesignerRectTracker35.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker35.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnH.CenterPtTracker = DesignerRectTracker35
        cBlendItems18.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems18.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnH.ColorFillBlend = cBlendItems18
        Me.cbtnH.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnH.Corners.All = CType(-1, Short)
        Me.cbtnH.Corners.LowerLeft = CType(6, Short)
        Me.cbtnH.Corners.LowerRight = CType(6, Short)
        Me.cbtnH.Corners.UpperLeft = CType(0, Short)
        Me.cbtnH.Corners.UpperRight = CType(0, Short)
        Me.cbtnH.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnH.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnH.FocalPoints.CenterPtX = 0.7!
        Me.cbtnH.FocalPoints.CenterPtY = 0.7083333!
        Me.cbtnH.FocalPoints.FocusPtX = 0.0!
        Me.cbtnH.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker36.IsActive = True
        DesignerRectTracker36.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker36.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnH.FocusPtTracker = DesignerRectTracker36
        Me.cbtnH.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnH.ForeColor = System.Drawing.Color.White
        Me.cbtnH.Image = Nothing
        Me.cbtnH.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnH.ImageIndex = 0
        Me.cbtnH.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnH.Location = New System.Drawing.Point(191, 36)
        Me.cbtnH.Name = "cbtnH"
        Me.cbtnH.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnH.SideImage = Nothing
        Me.cbtnH.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnH.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnH.Size = New System.Drawing.Size(20, 24)
        Me.cbtnH.TabIndex = 10
        Me.cbtnH.Text = "H"
        Me.cbtnH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnH.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnH.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnH.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnH.UseMnemonic = True
        '
        'cbtnG
        '
        DesignerRectTracker37.IsActive = True
        DesignerRectTracker37.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker37.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnG.CenterPtTracker = DesignerRectTracker37
        cBlendItems19.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems19.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnG.ColorFillBlend = cBlendItems19
        Me.cbtnG.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnG.Corners.All = CType(-1, Short)
        Me.cbtnG.Corners.LowerLeft = CType(6, Short)
        Me.cbtnG.Corners.LowerRight = CType(6, Short)
        Me.cbtnG.Corners.UpperLeft = CType(0, Short)
        Me.cbtnG.Corners.UpperRight = CType(0, Short)
        Me.cbtnG.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnG.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnG.FocalPoints.CenterPtX = 0.65!
        Me.cbtnG.FocalPoints.CenterPtY = 0.375!
        Me.cbtnG.FocalPoints.FocusPtX = 0.0!
        Me.cbtnG.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker38.IsActive = False
        DesignerRectTracker38.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker38.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnG.FocusPtTracker = DesignerRectTracker38
        Me.cbtnG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnG.ForeColor = System.Drawing.Color.White
        Me.cbtnG.Image = Nothing
        Me.cbtnG.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnG.ImageIndex = 0
        Me.cbtnG.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnG.Location = New System.Drawing.Point(168, 36)
        Me.cbtnG.Name = "cbtnG"
        Me.cbtnG.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnG.SideImage = Nothing
        Me.cbtnG.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnG.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnG.Size = New System.Drawing.Size(20, 24)
        Me.cbtnG.TabIndex = 9
        Me.cbtnG.Text = "G"
        Me.cbtnG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnG.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnG.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnG.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnG.UseMnemonic = True
        '
        'cbtnF
        '
        DesignerRectTracker39.IsActive = False
        DesignerRectTracker39.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker39.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnF.CenterPtTracker = DesignerRectTracker39
        cBlendItems20.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems20.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnF.ColorFillBlend = cBlendItems20
        Me.cbtnF.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnF.Corners.All = CType(-1, Short)
        Me.cbtnF.Corners.LowerLeft = CType(6, Short)
        Me.cbtnF.Corners.LowerRight = CType(6, Short)
        Me.cbtnF.Corners.UpperLeft = CType(0, Short)
        Me.cbtnF.Corners.UpperRight = CType(0, Short)
        Me.cbtnF.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnF.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnF.FocalPoints.CenterPtX = 0.55!
        Me.cbtnF.FocalPoints.CenterPtY = 0.5!
        Me.cbtnF.FocalPoints.FocusPtX = 0.0!
        Me.cbtnF.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker40.IsActive = False
        DesignerRectTracker40.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker40.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnF.FocusPtTracker = DesignerRectTracker40
        Me.cbtnF.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnF.ForeColor = System.Drawing.Color.White
        Me.cbtnF.Image = Nothing
        Me.cbtnF.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnF.ImageIndex = 0
        Me.cbtnF.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnF.Location = New System.Drawing.Point(146, 36)
        Me.cbtnF.Name = "cbtnF"
        Me.cbtnF.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnF.SideImage = Nothing
        Me.cbtnF.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnF.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnF.Size = New System.Drawing.Size(20, 24)
        Me.cbtnF.TabIndex = 8
        Me.cbtnF.Text = "F"
        Me.cbtnF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnF.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnF.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnF.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnF.UseMnemonic = True
        '
        'cbtnE
        '
        DesignerRectTracker41.IsActive = False
        DesignerRectTracker41.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker41.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnE.CenterPtTracker = DesignerRectTracker41
        cBlendItems21.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems21.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnE.ColorFillBlend = cBlendItems21
        Me.cbtnE.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnE.Corners.All = CType(-1, Short)
        Me.cbtnE.Corners.LowerLeft = CType(6, Short)
        Me.cbtnE.Corners.LowerRight = CType(6, Short)
        Me.cbtnE.Corners.UpperLeft = CType(0, Short)
        Me.cbtnE.Corners.UpperRight = CType(0, Short)
        Me.cbtnE.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnE.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnE.FocalPoints.CenterPtX = 0.55!
        Me.cbtnE.FocalPoints.CenterPtY = 0.625!
        Me.cbtnE.FocalPoints.FocusPtX = 0.0!
        Me.cbtnE.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker42.IsActive = False
        DesignerRectTracker42.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker42.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnE.FocusPtTracker = DesignerRectTracker42
        Me.cbtnE.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnE.ForeColor = System.Drawing.Color.White
        Me.cbtnE.Image = Nothing
        Me.cbtnE.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnE.ImageIndex = 0
        Me.cbtnE.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnE.Location = New System.Drawing.Point(123, 36)
        Me.cbtnE.Name = "cbtnE"
        Me.cbtnE.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnE.SideImage = Nothing
        Me.cbtnE.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnE.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnE.Size = New System.Drawing.Size(20, 24)
        Me.cbtnE.TabIndex = 7
        Me.cbtnE.Text = "E"
        Me.cbtnE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnE.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnE.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnE.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnE.UseMnemonic = True
        '
        'cbtnD
        '
        DesignerRectTracker43.IsActive = True
        DesignerRectTracker43.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker43.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnD.CenterPtTracker = DesignerRectTracker43
        cBlendItems22.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems22.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnD.ColorFillBlend = cBlendItems22
        Me.cbtnD.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnD.Corners.All = CType(-1, Short)
        Me.cbtnD.Corners.LowerLeft = CType(6, Short)
        Me.cbtnD.Corners.LowerRight = CType(6, Short)
        Me.cbtnD.Corners.UpperLeft = CType(0, Short)
        Me.cbtnD.Corners.UpperRight = CType(0, Short)
        Me.cbtnD.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnD.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnD.FocalPoints.CenterPtX = 0.75!
        Me.cbtnD.FocalPoints.CenterPtY = 0.7083333!
        Me.cbtnD.FocalPoints.FocusPtX = 0.0!
        Me.cbtnD.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker44.IsActive = False
        DesignerRectTracker44.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker44.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnD.FocusPtTracker = DesignerRectTracker44
        Me.cbtnD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnD.ForeColor = System.Drawing.Color.White
        Me.cbtnD.Image = Nothing
        Me.cbtnD.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnD.ImageIndex = 0
        Me.cbtnD.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnD.Location = New System.Drawing.Point(100, 36)
        Me.cbtnD.Name = "cbtnD"
        Me.cbtnD.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnD.SideImage = Nothing
        Me.cbtnD.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnD.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnD.Size = New System.Drawing.Size(20, 24)
        Me.cbtnD.TabIndex = 6
        Me.cbtnD.Text = "D"
        Me.cbtnD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnD.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnD.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnD.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnD.UseMnemonic = True
        '
        'cbtnC
        '
        DesignerRectTracker45.IsActive = False
        DesignerRectTracker45.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker45.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnC.CenterPtTracker = DesignerRectTracker45
        cBlendItems23.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems23.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnC.ColorFillBlend = cBlendItems23
        Me.cbtnC.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnC.Corners.All = CType(-1, Short)
        Me.cbtnC.Corners.LowerLeft = CType(6, Short)
        Me.cbtnC.Corners.LowerRight = CType(6, Short)
        Me.cbtnC.Corners.UpperLeft = CType(0, Short)
        Me.cbtnC.Corners.UpperRight = CType(0, Short)
        Me.cbtnC.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnC.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnC.FocalPoints.CenterPtX = 0.4!
        Me.cbtnC.FocalPoints.CenterPtY = 0.5416667!
        Me.cbtnC.FocalPoints.FocusPtX = 0.0!
        Me.cbtnC.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker46.IsActive = False
        DesignerRectTracker46.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker46.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnC.FocusPtTracker = DesignerRectTracker46
        Me.cbtnC.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnC.ForeColor = System.Drawing.Color.White
        Me.cbtnC.Image = Nothing
        Me.cbtnC.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnC.ImageIndex = 0
        Me.cbtnC.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnC.Location = New System.Drawing.Point(78, 36)
        Me.cbtnC.Name = "cbtnC"
        Me.cbtnC.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnC.SideImage = Nothing
        Me.cbtnC.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnC.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnC.Size = New System.Drawing.Size(20, 24)
        Me.cbtnC.TabIndex = 5
        Me.cbtnC.Text = "C"
        Me.cbtnC.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnC.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnC.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnC.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnC.UseMnemonic = True
        '
        'cbtnB
        '
        DesignerRectTracker47.IsActive = False
        DesignerRectTracker47.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker47.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnB.CenterPtTracker = DesignerRectTracker47
        cBlendItems24.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems24.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnB.ColorFillBlend = cBlendItems24
        Me.cbtnB.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnB.Corners.All = CType(-1, Short)
        Me.cbtnB.Corners.LowerLeft = CType(6, Short)
        Me.cbtnB.Corners.LowerRight = CType(6, Short)
        Me.cbtnB.Corners.UpperLeft = CType(0, Short)
        Me.cbtnB.Corners.UpperRight = CType(0, Short)
        Me.cbtnB.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnB.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnB.FocalPoints.CenterPtX = 1.0!
        Me.cbtnB.FocalPoints.CenterPtY = 1.0!
        Me.cbtnB.FocalPoints.FocusPtX = 0.0!
        Me.cbtnB.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker48.IsActive = False
        DesignerRectTracker48.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker48.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnB.FocusPtTracker = DesignerRectTracker48
        Me.cbtnB.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnB.ForeColor = System.Drawing.Color.White
        Me.cbtnB.Image = Nothing
        Me.cbtnB.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnB.ImageIndex = 0
        Me.cbtnB.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnB.Location = New System.Drawing.Point(55, 36)
        Me.cbtnB.Name = "cbtnB"
        Me.cbtnB.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnB.SideImage = Nothing
        Me.cbtnB.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnB.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnB.Size = New System.Drawing.Size(20, 24)
        Me.cbtnB.TabIndex = 4
        Me.cbtnB.Text = "B"
        Me.cbtnB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnB.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnB.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnB.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnB.UseMnemonic = True
        '
        'cbtnA
        '
        DesignerRectTracker49.IsActive = False
        DesignerRectTracker49.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker49.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnA.CenterPtTracker = DesignerRectTracker49
        cBlendItems25.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems25.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnA.ColorFillBlend = cBlendItems25
        Me.cbtnA.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnA.Corners.All = CType(-1, Short)
        Me.cbtnA.Corners.LowerLeft = CType(6, Short)
        Me.cbtnA.Corners.LowerRight = CType(6, Short)
        Me.cbtnA.Corners.UpperLeft = CType(0, Short)
        Me.cbtnA.Corners.UpperRight = CType(0, Short)
        Me.cbtnA.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnA.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnA.FocalPoints.CenterPtX = 0.4!
        Me.cbtnA.FocalPoints.CenterPtY = 0.625!
        Me.cbtnA.FocalPoints.FocusPtX = 0.0!
        Me.cbtnA.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker50.IsActive = False
        DesignerRectTracker50.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker50.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnA.FocusPtTracker = DesignerRectTracker50
        Me.cbtnA.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnA.ForeColor = System.Drawing.Color.White
        Me.cbtnA.Image = Nothing
        Me.cbtnA.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnA.ImageIndex = 0
        Me.cbtnA.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnA.Location = New System.Drawing.Point(33, 36)
        Me.cbtnA.Name = "cbtnA"
        Me.cbtnA.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnA.SideImage = Nothing
        Me.cbtnA.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnA.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnA.Size = New System.Drawing.Size(20, 24)
        Me.cbtnA.TabIndex = 3
        Me.cbtnA.Text = "A"
        Me.cbtnA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnA.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnA.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnA.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnA.UseMnemonic = True
        '
        'cbtnZ
        '
        DesignerRectTracker51.IsActive = False
        DesignerRectTracker51.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker51.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnZ.CenterPtTracker = DesignerRectTracker51
        cBlendItems26.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems26.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnZ.ColorFillBlend = cBlendItems26
        Me.cbtnZ.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnZ.Corners.All = CType(-1, Short)
        Me.cbtnZ.Corners.LowerLeft = CType(6, Short)
        Me.cbtnZ.Corners.LowerRight = CType(6, Short)
        Me.cbtnZ.Corners.UpperLeft = CType(0, Short)
        Me.cbtnZ.Corners.UpperRight = CType(0, Short)
        Me.cbtnZ.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnZ.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnZ.FocalPoints.CenterPtX = 0.4347826!
        Me.cbtnZ.FocalPoints.CenterPtY = 0.25!
        Me.cbtnZ.FocalPoints.FocusPtX = 0.0!
        Me.cbtnZ.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker52.IsActive = False
        DesignerRectTracker52.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker52.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnZ.FocusPtTracker = DesignerRectTracker52
        Me.cbtnZ.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnZ.ForeColor = System.Drawing.Color.White
        Me.cbtnZ.Image = Nothing
        Me.cbtnZ.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnZ.ImageIndex = 0
        Me.cbtnZ.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnZ.Location = New System.Drawing.Point(597, 36)
        Me.cbtnZ.Name = "cbtnZ"
        Me.cbtnZ.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnZ.SideImage = Nothing
        Me.cbtnZ.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnZ.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnZ.Size = New System.Drawing.Size(23, 24)
        Me.cbtnZ.TabIndex = 2
        Me.cbtnZ.Text = "Z"
        Me.cbtnZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnZ.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnZ.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnZ.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnZ.UseMnemonic = True
        '
        'cbtnAll
        '
        DesignerRectTracker53.IsActive = True
        DesignerRectTracker53.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker53.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnAll.CenterPtTracker = DesignerRectTracker53
        cBlendItems27.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems27.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnAll.ColorFillBlend = cBlendItems27
        Me.cbtnAll.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnAll.Corners.All = CType(-1, Short)
        Me.cbtnAll.Corners.LowerLeft = CType(6, Short)
        Me.cbtnAll.Corners.LowerRight = CType(6, Short)
        Me.cbtnAll.Corners.UpperLeft = CType(0, Short)
        Me.cbtnAll.Corners.UpperRight = CType(0, Short)
        Me.cbtnAll.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnAll.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnAll.FocalPoints.CenterPtX = 0.5454546!
        Me.cbtnAll.FocalPoints.CenterPtY = 0.5416667!
        Me.cbtnAll.FocalPoints.FocusPtX = 0.0!
        Me.cbtnAll.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker54.IsActive = False
        DesignerRectTracker54.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker54.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnAll.FocusPtTracker = DesignerRectTracker54
        Me.cbtnAll.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbtnAll.ForeColor = System.Drawing.Color.White
        Me.cbtnAll.Image = Nothing
        Me.cbtnAll.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnAll.ImageIndex = 0
        Me.cbtnAll.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnAll.Location = New System.Drawing.Point(8, 36)
        Me.cbtnAll.Name = "cbtnAll"
        Me.cbtnAll.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnAll.SideImage = Nothing
        Me.cbtnAll.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnAll.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnAll.Size = New System.Drawing.Size(22, 24)
        Me.cbtnAll.TabIndex = 1
        Me.cbtnAll.Text = "*"
        Me.cbtnAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnAll.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnAll.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnAll.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnAll.UseMnemonic = True
        '
        'gtb1
        '
        Me.gtb1.AButColorA = System.Drawing.Color.CornflowerBlue
        Me.gtb1.AButColorB = System.Drawing.Color.Lavender
        Me.gtb1.AButColorBorder = System.Drawing.Color.SteelBlue
        Me.gtb1.ArrowColorDown = System.Drawing.Color.GhostWhite
        Me.gtb1.ArrowColorHover = System.Drawing.Color.DarkBlue
        Me.gtb1.ArrowColorUp = System.Drawing.Color.LightSteelBlue
        Me.gtb1.BackColor = System.Drawing.Color.Transparent
        Me.gtb1.BorderColor = System.Drawing.Color.Black
        Me.gtb1.BorderShow = False
        Me.gtb1.BrushDirection = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.gtb1.BrushStyle = gTrackBar.gTrackBar.eBrushStyle.LinearGradient
        Me.gtb1.ChangeLarge = 10
        Me.gtb1.ChangeSmall = 1
        Me.gtb1.ColorDown = System.Drawing.Color.CornflowerBlue
        Me.gtb1.ColorDownBorder = System.Drawing.Color.DarkSlateBlue
        Me.gtb1.ColorDownHiLt = System.Drawing.Color.AliceBlue
        Me.gtb1.ColorHover = System.Drawing.Color.RoyalBlue
        Me.gtb1.ColorHoverBorder = System.Drawing.Color.Blue
        Me.gtb1.ColorHoverHiLt = System.Drawing.Color.White
        Me.gtb1.ColorUp = System.Drawing.Color.MediumBlue
        Me.gtb1.ColorUpBorder = System.Drawing.Color.DarkBlue
        Me.gtb1.ColorUpHiLt = System.Drawing.Color.AliceBlue
        Me.gtb1.FloatValue = True
        Me.gtb1.FloatValueFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.gtb1.FloatValueFontColor = System.Drawing.Color.AliceBlue
        Me.gtb1.Label = Nothing
        Me.gtb1.LabelAlighnment = System.Drawing.StringAlignment.Near
        Me.gtb1.LabelColor = System.Drawing.Color.MediumBlue
        Me.gtb1.LabelFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.gtb1.LabelPadding = New System.Windows.Forms.Padding(3)
        Me.gtb1.LabelShow = False
        Me.gtb1.Location = New System.Drawing.Point(9, 3)
        Me.gtb1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.gtb1.MaxValue = 26
        Me.gtb1.MinValue = 0
        Me.gtb1.Name = "gtb1"
        Me.gtb1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.gtb1.ShowFocus = False
        Me.gtb1.Size = New System.Drawing.Size(610, 33)
        Me.gtb1.SliderCapEnd = System.Drawing.Drawing2D.LineCap.Round
        Me.gtb1.SliderCapStart = System.Drawing.Drawing2D.LineCap.Round
        Me.gtb1.SliderColorHigh = System.Drawing.Color.Aqua
        Me.gtb1.SliderColorLow = System.Drawing.Color.Fuchsia
        Me.gtb1.SliderFocalPt = CType(resources.GetObject("gtb1.SliderFocalPt"), System.Drawing.PointF)
        Me.gtb1.SliderHighlightPt = CType(resources.GetObject("gtb1.SliderHighlightPt"), System.Drawing.PointF)
        Me.gtb1.SliderImage = Nothing
        Me.gtb1.SliderShape = gTrackBar.gTrackBar.eShape.Rectangle
        Me.gtb1.SliderSize = New System.Drawing.Size(15, 10)
        Me.gtb1.SliderWidthHigh = 3
        Me.gtb1.SliderWidthLow = 1
        Me.gtb1.TabIndex = 0
        Me.gtb1.TickColor = System.Drawing.Color.Lime
        Me.gtb1.TickInterval = 1
        Me.gtb1.TickType = gTrackBar.gTrackBar.eTickType.Shaded
        Me.gtb1.TickWidth = 3
        Me.gtb1.UpDownAutoWidth = False
        Me.gtb1.UpDownShow = False
        Me.gtb1.UpDownWidth = 30
        Me.gtb1.Value = 0
        Me.gtb1.ValueBox = gTrackBar.gTrackBar.eValueBox.None
        Me.gtb1.ValueBoxBackColor = System.Drawing.Color.White
        Me.gtb1.ValueBoxBorder = System.Drawing.Color.MediumBlue
        Me.gtb1.ValueBoxFont = New System.Drawing.Font("Arial", 8.25!)
        Me.gtb1.ValueBoxFontColor = System.Drawing.Color.MediumBlue
        Me.gtb1.ValueBoxShape = gTrackBar.gTrackBar.eShape.Rectangle
        Me.gtb1.ValueBoxSize = New System.Drawing.Size(30, 20)
        '
        'cbtnAddContact
        '
        DesignerRectTracker55.IsActive = False
        DesignerRectTracker55.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker55.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnAddContact.CenterPtTracker = DesignerRectTracker55
        cBlendItems28.iColor = New System.Drawing.Color() {System.Drawing.Color.AliceBlue, System.Drawing.Color.RoyalBlue, System.Drawing.Color.Navy}
        cBlendItems28.iPoint = New Single() {0.0!, 0.5!, 1.0!}
        Me.cbtnAddContact.ColorFillBlend = cBlendItems28
        Me.cbtnAddContact.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.cbtnAddContact.Corners.All = CType(6, Short)
        Me.cbtnAddContact.Corners.LowerLeft = CType(6, Short)
        Me.cbtnAddContact.Corners.LowerRight = CType(6, Short)
        Me.cbtnAddContact.Corners.UpperLeft = CType(6, Short)
        Me.cbtnAddContact.Corners.UpperRight = CType(6, Short)
        Me.cbtnAddContact.FillType = CButtonLib.CButton.eFillType.LinearGradientMode
        Me.cbtnAddContact.FillTypeLinear = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.cbtnAddContact.FocalPoints.CenterPtX = 0.5!
        Me.cbtnAddContact.FocalPoints.CenterPtY = 0.5!
        Me.cbtnAddContact.FocalPoints.FocusPtX = 0.0!
        Me.cbtnAddContact.FocalPoints.FocusPtY = 0.0!
        DesignerRectTracker56.IsActive = False
        DesignerRectTracker56.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker56.TrackerRectangle"), System.Drawing.RectangleF)
        Me.cbtnAddContact.FocusPtTracker = DesignerRectTracker56
        Me.cbtnAddContact.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.cbtnAddContact.ForeColor = System.Drawing.Color.White
        Me.cbtnAddContact.Image = Nothing
        Me.cbtnAddContact.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnAddContact.ImageIndex = 0
        Me.cbtnAddContact.ImageSize = New System.Drawing.Size(16, 16)
        Me.cbtnAddContact.Location = New System.Drawing.Point(16, 3)
        Me.cbtnAddContact.Name = "cbtnAddContact"
        Me.cbtnAddContact.Shape = CButtonLib.CButton.eShape.Rectangle
        Me.cbtnAddContact.SideImage = Nothing
        Me.cbtnAddContact.SideImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cbtnAddContact.SideImageSize = New System.Drawing.Size(48, 48)
        Me.cbtnAddContact.Size = New System.Drawing.Size(113, 21)
        Me.cbtnAddContact.TabIndex = 1
        Me.cbtnAddContact.Text = "Incluir Contato"
        Me.cbtnAddContact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cbtnAddContact.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.cbtnAddContact.TextMargin = New System.Windows.Forms.Padding(2)
        Me.cbtnAddContact.TextSmoothingMode = System.Drawing.Text.TextRenderingHint.ClearTypeGridFit
        Me.cbtnAddContact.UseMnemonic = True
        '
        'ColName
        '
        Me.ColName.FillWeight = 207.0!
        Me.ColName.HeaderText = "Nome"
        Me.ColName.MinimumWidth = 207
        Me.ColName.Name = "ColName"
        Me.ColName.ReadOnly = True
        Me.ColName.Width = 207
        '
        'ColEmail
        '
        Me.ColEmail.FillWeight = 207.0!
        Me.ColEmail.HeaderText = "Email"
        Me.ColEmail.MinimumWidth = 207
        Me.ColEmail.Name = "ColEmail"
        Me.ColEmail.ReadOnly = True
        Me.ColEmail.Width = 207
        '
        'ColPhoneNumber
        '
        Me.ColPhoneNumber.FillWeight = 185.0!
        Me.ColPhoneNumber.HeaderText = "Telefone"
        Me.ColPhoneNumber.MinimumWidth = 185
        Me.ColPhoneNumber.Name = "ColPhoneNumber"
        Me.ColPhoneNumber.ReadOnly = True
        Me.ColPhoneNumber.Width = 185
        '
        'frmContatos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(631, 550)
        Me.Controls.Add(Me.cbtnAddContact)
        Me.Controls.Add(Me.pnlMain)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmContacts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Agenda de Contatos Pessoais"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.dgv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents gtb1 As gTrackBar.gTrackBar
    Friend WithEvents cbtnA As CButtonLib.CButton
    Friend WithEvents cbtnZ As CButtonLib.CButton
    Friend WithEvents cbtnAll As CButtonLib.CButton
    Friend WithEvents cbtnD As CButtonLib.CButton
    Friend WithEvents cbtnC As CButtonLib.CButton
    Friend WithEvents cbtnB As CButtonLib.CButton
    Friend WithEvents cbtnG As CButtonLib.CButton
    Friend WithEvents cbtnF As CButtonLib.CButton
    Friend WithEvents cbtnE As CButtonLib.CButton
    Friend WithEvents cbtnI As CButtonLib.CButton
    Friend WithEvents cbtnH As CButtonLib.CButton
    Friend WithEvents cbtnL As CButtonLib.CButton
    Friend WithEvents cbtnK As CButtonLib.CButton
    Friend WithEvents cbtnJ As CButtonLib.CButton
    Friend WithEvents cbtnM As CButtonLib.CButton
    Friend WithEvents cbtnN As CButtonLib.CButton
    Friend WithEvents cbtnO As CButtonLib.CButton
    Friend WithEvents cbtnS As CButtonLib.CButton
    Friend WithEvents cbtnR As CButtonLib.CButton
    Friend WithEvents cbtnQ As CButtonLib.CButton
    Friend WithEvents cbtnP As CButtonLib.CButton
    Friend WithEvents cbtnY As CButtonLib.CButton
    Friend WithEvents cbtnX As CButtonLib.CButton
    Friend WithEvents cbtnW As CButtonLib.CButton
    Friend WithEvents cbtnV As CButtonLib.CButton
    Friend WithEvents cbtnU As CButtonLib.CButton
    Friend WithEvents cbtnT As CButtonLib.CButton
    Friend WithEvents lblLetter As System.Windows.Forms.Label
    Friend WithEvents dgv1 As System.Windows.Forms.DataGridView
    Friend WithEvents cbtnAddContact As CButtonLib.CButton
    Friend WithEvents ColName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColEmail As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColPhoneNumber As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
