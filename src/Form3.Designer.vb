<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.components = New System.ComponentModel.Container
        Dim DesignerRectTracker3 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Dim cBlendItems3 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim cBlendItems4 As CustomControlsLib.cBlendItems = New CustomControlsLib.cBlendItems
        Dim DesignerRectTracker4 As CustomControlsLib.DesignerRectTracker = New CustomControlsLib.DesignerRectTracker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btn_OK = New CustomControlsLib.MyButton
        Me.txt_FtpPassword = New System.Windows.Forms.TextBox
        Me.txt_FtpUserName = New System.Windows.Forms.TextBox
        Me.txt_FtpFolder = New System.Windows.Forms.TextBox
        Me.txt_HttpUrl = New System.Windows.Forms.TextBox
        Me.txt_StationName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(10, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 16)
        Me.Label2.TabIndex = 130
        Me.Label2.Text = "FTP folder"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(10, 68)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 131
        Me.Label1.Text = "User name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(390, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 16)
        Me.Label3.TabIndex = 132
        Me.Label3.Text = "Password"
        '
        'btn_OK
        '
        Me.btn_OK.BorderColor = System.Drawing.Color.Gray
        DesignerRectTracker3.IsActive = False
        DesignerRectTracker3.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker3.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_OK.CenterPtTracker = DesignerRectTracker3
        cBlendItems3.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(192, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))}
        cBlendItems3.iPoint = New Single() {0, 0.5017921!, 1}
        Me.btn_OK.ColorFillBlend = cBlendItems3
        cBlendItems4.iColor = New System.Drawing.Color() {System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(0, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))}
        cBlendItems4.iPoint = New Single() {0, 0.5017794!, 1}
        Me.btn_OK.ColorFillBlendChecked = cBlendItems4
        Me.btn_OK.ColorFillSolid = System.Drawing.SystemColors.Control
        Me.btn_OK.ColorFillSolidChecked = System.Drawing.SystemColors.Control
        Me.btn_OK.Corners.All = CType(4, Short)
        Me.btn_OK.Corners.LowerLeft = CType(4, Short)
        Me.btn_OK.Corners.LowerRight = CType(4, Short)
        Me.btn_OK.Corners.UpperLeft = CType(4, Short)
        Me.btn_OK.Corners.UpperRight = CType(4, Short)
        Me.btn_OK.DimFactorOver = 30
        Me.btn_OK.FillType = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_OK.FillTypeChecked = CustomControlsLib.MyButton.eFillType.LinearVertical
        Me.btn_OK.FocalPoints.CenterPtX = 0.02272727!
        Me.btn_OK.FocalPoints.CenterPtY = 0.862069!
        Me.btn_OK.FocalPoints.FocusPtX = 0!
        Me.btn_OK.FocalPoints.FocusPtY = 0!
        Me.btn_OK.FocalPointsChecked.CenterPtX = 0.5!
        Me.btn_OK.FocalPointsChecked.CenterPtY = 0.5!
        Me.btn_OK.FocalPointsChecked.FocusPtX = 0!
        Me.btn_OK.FocalPointsChecked.FocusPtY = 0!
        DesignerRectTracker4.IsActive = False
        DesignerRectTracker4.TrackerRectangle = CType(resources.GetObject("DesignerRectTracker4.TrackerRectangle"), System.Drawing.RectangleF)
        Me.btn_OK.FocusPtTracker = DesignerRectTracker4
        Me.btn_OK.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_OK.Image = Nothing
        Me.btn_OK.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.btn_OK.ImageIndex = 0
        Me.btn_OK.ImageSize = New System.Drawing.Size(16, 16)
        Me.btn_OK.Location = New System.Drawing.Point(614, 226)
        Me.btn_OK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Shape = CustomControlsLib.MyButton.eShape.Rectangle
        Me.btn_OK.SideImage = Nothing
        Me.btn_OK.SideImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btn_OK.SideImageSize = New System.Drawing.Size(32, 32)
        Me.btn_OK.Size = New System.Drawing.Size(76, 26)
        Me.btn_OK.TabIndex = 133
        Me.btn_OK.Text = "OK"
        Me.btn_OK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btn_OK.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btn_OK.TextMargin = New System.Windows.Forms.Padding(0)
        Me.btn_OK.TextShadow = System.Drawing.Color.Transparent
        '
        'txt_FtpPassword
        '
        Me.txt_FtpPassword.BackColor = System.Drawing.Color.MintCream
        Me.txt_FtpPassword.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txt_FtpPassword.ForeColor = System.Drawing.Color.Black
        Me.txt_FtpPassword.Location = New System.Drawing.Point(459, 65)
        Me.txt_FtpPassword.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_FtpPassword.Name = "txt_FtpPassword"
        Me.txt_FtpPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txt_FtpPassword.Size = New System.Drawing.Size(231, 23)
        Me.txt_FtpPassword.TabIndex = 135
        '
        'txt_FtpUserName
        '
        Me.txt_FtpUserName.BackColor = System.Drawing.Color.MintCream
        Me.txt_FtpUserName.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txt_FtpUserName.ForeColor = System.Drawing.Color.Black
        Me.txt_FtpUserName.Location = New System.Drawing.Point(101, 65)
        Me.txt_FtpUserName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_FtpUserName.Name = "txt_FtpUserName"
        Me.txt_FtpUserName.Size = New System.Drawing.Size(251, 23)
        Me.txt_FtpUserName.TabIndex = 136
        '
        'txt_FtpFolder
        '
        Me.txt_FtpFolder.BackColor = System.Drawing.Color.MintCream
        Me.txt_FtpFolder.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txt_FtpFolder.ForeColor = System.Drawing.Color.Black
        Me.txt_FtpFolder.Location = New System.Drawing.Point(101, 21)
        Me.txt_FtpFolder.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_FtpFolder.Name = "txt_FtpFolder"
        Me.txt_FtpFolder.Size = New System.Drawing.Size(590, 23)
        Me.txt_FtpFolder.TabIndex = 137
        '
        'txt_HttpUrl
        '
        Me.txt_HttpUrl.BackColor = System.Drawing.Color.MintCream
        Me.txt_HttpUrl.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txt_HttpUrl.ForeColor = System.Drawing.Color.Black
        Me.txt_HttpUrl.Location = New System.Drawing.Point(100, 138)
        Me.txt_HttpUrl.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_HttpUrl.Name = "txt_HttpUrl"
        Me.txt_HttpUrl.Size = New System.Drawing.Size(590, 23)
        Me.txt_HttpUrl.TabIndex = 141
        Me.txt_HttpUrl.Text = "http://www.radlog.example/log_to_server.php"
        '
        'txt_StationName
        '
        Me.txt_StationName.BackColor = System.Drawing.Color.MintCream
        Me.txt_StationName.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.txt_StationName.ForeColor = System.Drawing.Color.Black
        Me.txt_StationName.Location = New System.Drawing.Point(100, 182)
        Me.txt_StationName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_StationName.Name = "txt_StationName"
        Me.txt_StationName.Size = New System.Drawing.Size(590, 23)
        Me.txt_StationName.TabIndex = 140
        Me.txt_StationName.Text = "Springfield - Station 1000 - GMT+1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 185)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 16)
        Me.Label4.TabIndex = 139
        Me.Label4.Text = "Station name"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 16)
        Me.Label5.TabIndex = 138
        Me.Label5.Text = "HTTP url"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cornsilk
        Me.ClientSize = New System.Drawing.Size(703, 265)
        Me.ControlBox = False
        Me.Controls.Add(Me.txt_HttpUrl)
        Me.Controls.Add(Me.txt_StationName)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txt_FtpFolder)
        Me.Controls.Add(Me.txt_FtpUserName)
        Me.Controls.Add(Me.txt_FtpPassword)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "JalnoTia - WEB settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btn_OK As CustomControlsLib.MyButton
    Friend WithEvents txt_FtpPassword As System.Windows.Forms.TextBox
    Friend WithEvents txt_FtpUserName As System.Windows.Forms.TextBox
    Friend WithEvents txt_FtpFolder As System.Windows.Forms.TextBox
    Friend WithEvents txt_HttpUrl As System.Windows.Forms.TextBox
    Friend WithEvents txt_StationName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
