<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditFpcSignal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditFpcSignal))
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.lstSignals = New System.Windows.Forms.ListBox()
        Me.btnModule = New System.Windows.Forms.Button()
        Me.imgControl = New System.Windows.Forms.ImageList(Me.components)
        Me.PopupMnu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.SuspendLayout()
        '
        'Cancel_Button
        '
        Me.Cancel_Button.CausesValidation = False
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(190, 283)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Tag = "Res11_Button_02"
        Me.Cancel_Button.Text = "*Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(109, 283)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Tag = "Res11_Button_01"
        Me.OK_Button.Text = "*OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'lstSignals
        '
        Me.lstSignals.FormattingEnabled = True
        Me.lstSignals.Location = New System.Drawing.Point(12, 42)
        Me.lstSignals.Name = "lstSignals"
        Me.lstSignals.Size = New System.Drawing.Size(253, 225)
        Me.lstSignals.TabIndex = 3
        '
        'btnModule
        '
        Me.btnModule.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnModule.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnModule.ImageKey = "Arrow_Down"
        Me.btnModule.ImageList = Me.imgControl
        Me.btnModule.Location = New System.Drawing.Point(12, 12)
        Me.btnModule.Name = "btnModule"
        Me.btnModule.Size = New System.Drawing.Size(253, 24)
        Me.btnModule.TabIndex = 2
        Me.btnModule.TabStop = False
        Me.btnModule.Text = "*-"
        Me.btnModule.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnModule.UseVisualStyleBackColor = False
        '
        'imgControl
        '
        Me.imgControl.ImageStream = CType(resources.GetObject("imgControl.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgControl.TransparentColor = System.Drawing.Color.Magenta
        Me.imgControl.Images.SetKeyName(0, "Arrow_Down")
        '
        'PopupMnu
        '
        Me.PopupMnu.BackColor = System.Drawing.SystemColors.Window
        Me.PopupMnu.Name = "PopupMnu"
        Me.PopupMnu.ShowImageMargin = False
        Me.PopupMnu.ShowItemToolTips = False
        Me.PopupMnu.Size = New System.Drawing.Size(128, 26)
        '
        'EditFpcSignal
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(278, 319)
        Me.Controls.Add(Me.btnModule)
        Me.Controls.Add(Me.lstSignals)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditFpcSignal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "*FpcSignal"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents lstSignals As System.Windows.Forms.ListBox
    Friend WithEvents btnModule As System.Windows.Forms.Button
    Friend WithEvents PopupMnu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents imgControl As System.Windows.Forms.ImageList

End Class
