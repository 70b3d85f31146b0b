<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserMessageForm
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
        Me.LabelProgressBar = New System.Windows.Forms.Label()
        Me.LabelProgressBarUpperBound = New System.Windows.Forms.Label()
        Me.LabelProgressBarLowerBound = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.buttonLeft = New System.Windows.Forms.Button()
        Me.labelBuyNow = New System.Windows.Forms.Label()
        Me.labelInfoText = New System.Windows.Forms.Label()
        Me.pictureBox1 = New System.Windows.Forms.PictureBox()
        Me.buttonBuyNow = New System.Windows.Forms.Button()
        Me.buttonMiddle = New System.Windows.Forms.Button()
        Me.buttonRight = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelProgressBar
        '
        Me.LabelProgressBar.AutoSize = True
        Me.LabelProgressBar.Location = New System.Drawing.Point(187, 192)
        Me.LabelProgressBar.Name = "LabelProgressBar"
        Me.LabelProgressBar.Size = New System.Drawing.Size(37, 13)
        Me.LabelProgressBar.TabIndex = 21
        Me.LabelProgressBar.Text = "Day(s)"
        '
        'LabelProgressBarUpperBound
        '
        Me.LabelProgressBarUpperBound.AutoSize = True
        Me.LabelProgressBarUpperBound.Location = New System.Drawing.Point(426, 234)
        Me.LabelProgressBarUpperBound.Name = "LabelProgressBarUpperBound"
        Me.LabelProgressBarUpperBound.Size = New System.Drawing.Size(31, 13)
        Me.LabelProgressBarUpperBound.TabIndex = 20
        Me.LabelProgressBarUpperBound.Text = "1000"
        Me.LabelProgressBarUpperBound.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelProgressBarLowerBound
        '
        Me.LabelProgressBarLowerBound.AutoSize = True
        Me.LabelProgressBarLowerBound.Location = New System.Drawing.Point(179, 234)
        Me.LabelProgressBarLowerBound.Name = "LabelProgressBarLowerBound"
        Me.LabelProgressBarLowerBound.Size = New System.Drawing.Size(13, 13)
        Me.LabelProgressBarLowerBound.TabIndex = 19
        Me.LabelProgressBarLowerBound.Text = "0"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(178, 210)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(282, 23)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 18
        '
        'buttonLeft
        '
        Me.buttonLeft.Location = New System.Drawing.Point(178, 255)
        Me.buttonLeft.Name = "buttonLeft"
        Me.buttonLeft.Size = New System.Drawing.Size(90, 23)
        Me.buttonLeft.TabIndex = 11
        Me.buttonLeft.Text = "button1"
        Me.buttonLeft.UseVisualStyleBackColor = True
        '
        'labelBuyNow
        '
        Me.labelBuyNow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labelBuyNow.Location = New System.Drawing.Point(178, 281)
        Me.labelBuyNow.Name = "labelBuyNow"
        Me.labelBuyNow.Size = New System.Drawing.Size(279, 87)
        Me.labelBuyNow.TabIndex = 17
        Me.labelBuyNow.Text = "Buy Now!"
        '
        'labelInfoText
        '
        Me.labelInfoText.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labelInfoText.Location = New System.Drawing.Point(178, 12)
        Me.labelInfoText.Name = "labelInfoText"
        Me.labelInfoText.Size = New System.Drawing.Size(282, 240)
        Me.labelInfoText.TabIndex = 15
        Me.labelInfoText.Text = "No License Found"
        '
        'pictureBox1
        '
        Me.pictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.Size = New System.Drawing.Size(160, 385)
        Me.pictureBox1.TabIndex = 16
        Me.pictureBox1.TabStop = False
        '
        'buttonBuyNow
        '
        Me.buttonBuyNow.Location = New System.Drawing.Point(367, 374)
        Me.buttonBuyNow.Name = "buttonBuyNow"
        Me.buttonBuyNow.Size = New System.Drawing.Size(90, 23)
        Me.buttonBuyNow.TabIndex = 14
        Me.buttonBuyNow.Text = "&Buy Now"
        Me.buttonBuyNow.UseVisualStyleBackColor = True
        '
        'buttonMiddle
        '
        Me.buttonMiddle.Location = New System.Drawing.Point(273, 255)
        Me.buttonMiddle.Name = "buttonMiddle"
        Me.buttonMiddle.Size = New System.Drawing.Size(90, 23)
        Me.buttonMiddle.TabIndex = 12
        Me.buttonMiddle.Text = "button2"
        Me.buttonMiddle.UseVisualStyleBackColor = True
        '
        'buttonRight
        '
        Me.buttonRight.Location = New System.Drawing.Point(367, 255)
        Me.buttonRight.Name = "buttonRight"
        Me.buttonRight.Size = New System.Drawing.Size(90, 23)
        Me.buttonRight.TabIndex = 13
        Me.buttonRight.Text = "button3"
        Me.buttonRight.UseVisualStyleBackColor = True
        '
        'UserMessageForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(473, 404)
        Me.Controls.Add(Me.LabelProgressBar)
        Me.Controls.Add(Me.LabelProgressBarUpperBound)
        Me.Controls.Add(Me.LabelProgressBarLowerBound)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.buttonLeft)
        Me.Controls.Add(Me.labelBuyNow)
        Me.Controls.Add(Me.labelInfoText)
        Me.Controls.Add(Me.pictureBox1)
        Me.Controls.Add(Me.buttonBuyNow)
        Me.Controls.Add(Me.buttonMiddle)
        Me.Controls.Add(Me.buttonRight)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UserMessageForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "UserMessageForm"
        CType(Me.pictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents LabelProgressBar As Label
    Public WithEvents LabelProgressBarUpperBound As Label
    Public WithEvents LabelProgressBarLowerBound As Label
    Public WithEvents ProgressBar1 As ProgressBar
    Public WithEvents buttonLeft As Button
    Public WithEvents labelBuyNow As Label
    Public WithEvents labelInfoText As Label
    Public WithEvents pictureBox1 As PictureBox
    Public WithEvents buttonBuyNow As Button
    Public WithEvents buttonMiddle As Button
    Public WithEvents buttonRight As Button
    Friend WithEvents Timer1 As Timer
End Class
