<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChangeFormSize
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
        Me.lblName = New System.Windows.Forms.Label()
        Me.lblShortEdge = New System.Windows.Forms.Label()
        Me.lblLongEdge = New System.Windows.Forms.Label()
        Me.lblInches = New System.Windows.Forms.Label()
        Me.lblMilliMeters = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtShortEdgeIn = New System.Windows.Forms.TextBox()
        Me.txtLongEdgeIn = New System.Windows.Forms.TextBox()
        Me.txtShortEdgeMM = New System.Windows.Forms.TextBox()
        Me.txtLongEdgeMM = New System.Windows.Forms.TextBox()
        Me.grpScaledSize = New System.Windows.Forms.GroupBox()
        Me.lblScalePercent = New System.Windows.Forms.Label()
        Me.lblSSShortEdge = New System.Windows.Forms.Label()
        Me.lblSSLongEdge = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtScalePercent = New System.Windows.Forms.TextBox()
        Me.txtSSShortEdgeIn = New System.Windows.Forms.TextBox()
        Me.txtSSLongEdgeIn = New System.Windows.Forms.TextBox()
        Me.txtSSShortEdgeMM = New System.Windows.Forms.TextBox()
        Me.txtSSLongEdgeMM = New System.Windows.Forms.TextBox()
        Me.grpScaledSize.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(12, 19)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(45, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "lblName"
        '
        'lblShortEdge
        '
        Me.lblShortEdge.AutoSize = True
        Me.lblShortEdge.Location = New System.Drawing.Point(12, 88)
        Me.lblShortEdge.Name = "lblShortEdge"
        Me.lblShortEdge.Size = New System.Drawing.Size(67, 13)
        Me.lblShortEdge.TabIndex = 1
        Me.lblShortEdge.Text = "lblShortEdge"
        '
        'lblLongEdge
        '
        Me.lblLongEdge.AutoSize = True
        Me.lblLongEdge.Location = New System.Drawing.Point(12, 123)
        Me.lblLongEdge.Name = "lblLongEdge"
        Me.lblLongEdge.Size = New System.Drawing.Size(66, 13)
        Me.lblLongEdge.TabIndex = 2
        Me.lblLongEdge.Text = "lblLongEdge"
        '
        'lblInches
        '
        Me.lblInches.AutoSize = True
        Me.lblInches.Location = New System.Drawing.Point(136, 54)
        Me.lblInches.Name = "lblInches"
        Me.lblInches.Size = New System.Drawing.Size(49, 13)
        Me.lblInches.TabIndex = 3
        Me.lblInches.Text = "lblInches"
        '
        'lblMilliMeters
        '
        Me.lblMilliMeters.AutoSize = True
        Me.lblMilliMeters.Location = New System.Drawing.Point(281, 54)
        Me.lblMilliMeters.Name = "lblMilliMeters"
        Me.lblMilliMeters.Size = New System.Drawing.Size(66, 13)
        Me.lblMilliMeters.TabIndex = 4
        Me.lblMilliMeters.Text = "lblMilliMeters"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(88, 16)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(291, 20)
        Me.txtName.TabIndex = 5
        '
        'txtShortEdgeIn
        '
        Me.txtShortEdgeIn.Location = New System.Drawing.Point(109, 85)
        Me.txtShortEdgeIn.Name = "txtShortEdgeIn"
        Me.txtShortEdgeIn.Size = New System.Drawing.Size(123, 20)
        Me.txtShortEdgeIn.TabIndex = 6
        '
        'txtLongEdgeIn
        '
        Me.txtLongEdgeIn.Location = New System.Drawing.Point(109, 120)
        Me.txtLongEdgeIn.Name = "txtLongEdgeIn"
        Me.txtLongEdgeIn.Size = New System.Drawing.Size(123, 20)
        Me.txtLongEdgeIn.TabIndex = 7
        '
        'txtShortEdgeMM
        '
        Me.txtShortEdgeMM.Location = New System.Drawing.Point(256, 85)
        Me.txtShortEdgeMM.Name = "txtShortEdgeMM"
        Me.txtShortEdgeMM.Size = New System.Drawing.Size(123, 20)
        Me.txtShortEdgeMM.TabIndex = 8
        '
        'txtLongEdgeMM
        '
        Me.txtLongEdgeMM.Location = New System.Drawing.Point(256, 120)
        Me.txtLongEdgeMM.Name = "txtLongEdgeMM"
        Me.txtLongEdgeMM.Size = New System.Drawing.Size(123, 20)
        Me.txtLongEdgeMM.TabIndex = 9
        '
        'grpScaledSize
        '
        Me.grpScaledSize.Controls.Add(Me.txtSSLongEdgeMM)
        Me.grpScaledSize.Controls.Add(Me.txtSSShortEdgeMM)
        Me.grpScaledSize.Controls.Add(Me.txtSSLongEdgeIn)
        Me.grpScaledSize.Controls.Add(Me.txtSSShortEdgeIn)
        Me.grpScaledSize.Controls.Add(Me.txtScalePercent)
        Me.grpScaledSize.Controls.Add(Me.lblSSLongEdge)
        Me.grpScaledSize.Controls.Add(Me.lblSSShortEdge)
        Me.grpScaledSize.Controls.Add(Me.lblScalePercent)
        Me.grpScaledSize.Location = New System.Drawing.Point(17, 164)
        Me.grpScaledSize.Name = "grpScaledSize"
        Me.grpScaledSize.Size = New System.Drawing.Size(373, 120)
        Me.grpScaledSize.TabIndex = 10
        Me.grpScaledSize.TabStop = False
        Me.grpScaledSize.Text = "grpScaledSize"
        '
        'lblScalePercent
        '
        Me.lblScalePercent.AutoSize = True
        Me.lblScalePercent.Location = New System.Drawing.Point(6, 30)
        Me.lblScalePercent.Name = "lblScalePercent"
        Me.lblScalePercent.Size = New System.Drawing.Size(81, 13)
        Me.lblScalePercent.TabIndex = 0
        Me.lblScalePercent.Text = "lblScalePercent"
        '
        'lblSSShortEdge
        '
        Me.lblSSShortEdge.AutoSize = True
        Me.lblSSShortEdge.Location = New System.Drawing.Point(6, 62)
        Me.lblSSShortEdge.Name = "lblSSShortEdge"
        Me.lblSSShortEdge.Size = New System.Drawing.Size(81, 13)
        Me.lblSSShortEdge.TabIndex = 1
        Me.lblSSShortEdge.Text = "lblSSShortEdge"
        '
        'lblSSLongEdge
        '
        Me.lblSSLongEdge.AutoSize = True
        Me.lblSSLongEdge.Location = New System.Drawing.Point(6, 88)
        Me.lblSSLongEdge.Name = "lblSSLongEdge"
        Me.lblSSLongEdge.Size = New System.Drawing.Size(80, 13)
        Me.lblSSLongEdge.TabIndex = 2
        Me.lblSSLongEdge.Text = "lblSSLongEdge"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(221, 307)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 15
        Me.btnOK.Text = "btnOK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(315, 307)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "btnCancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtScalePercent
        '
        Me.txtScalePercent.Location = New System.Drawing.Point(92, 27)
        Me.txtScalePercent.Name = "txtScalePercent"
        Me.txtScalePercent.Size = New System.Drawing.Size(123, 20)
        Me.txtScalePercent.TabIndex = 10
        '
        'txtSSShortEdgeIn
        '
        Me.txtSSShortEdgeIn.Location = New System.Drawing.Point(92, 59)
        Me.txtSSShortEdgeIn.Name = "txtSSShortEdgeIn"
        Me.txtSSShortEdgeIn.Size = New System.Drawing.Size(123, 20)
        Me.txtSSShortEdgeIn.TabIndex = 11
        '
        'txtSSLongEdgeIn
        '
        Me.txtSSLongEdgeIn.Location = New System.Drawing.Point(92, 85)
        Me.txtSSLongEdgeIn.Name = "txtSSLongEdgeIn"
        Me.txtSSLongEdgeIn.Size = New System.Drawing.Size(123, 20)
        Me.txtSSLongEdgeIn.TabIndex = 12
        '
        'txtSSShortEdgeMM
        '
        Me.txtSSShortEdgeMM.Location = New System.Drawing.Point(239, 59)
        Me.txtSSShortEdgeMM.Name = "txtSSShortEdgeMM"
        Me.txtSSShortEdgeMM.Size = New System.Drawing.Size(123, 20)
        Me.txtSSShortEdgeMM.TabIndex = 13
        '
        'txtSSLongEdgeMM
        '
        Me.txtSSLongEdgeMM.Location = New System.Drawing.Point(239, 85)
        Me.txtSSLongEdgeMM.Name = "txtSSLongEdgeMM"
        Me.txtSSLongEdgeMM.Size = New System.Drawing.Size(123, 20)
        Me.txtSSLongEdgeMM.TabIndex = 14
        '
        'frmChangeFormSize
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(416, 342)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.grpScaledSize)
        Me.Controls.Add(Me.txtLongEdgeMM)
        Me.Controls.Add(Me.txtShortEdgeMM)
        Me.Controls.Add(Me.txtLongEdgeIn)
        Me.Controls.Add(Me.txtShortEdgeIn)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.lblMilliMeters)
        Me.Controls.Add(Me.lblInches)
        Me.Controls.Add(Me.lblLongEdge)
        Me.Controls.Add(Me.lblShortEdge)
        Me.Controls.Add(Me.lblName)
        Me.Name = "frmChangeFormSize"
        Me.Text = "frmChangeFormSize"
        Me.grpScaledSize.ResumeLayout(False)
        Me.grpScaledSize.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblShortEdge As System.Windows.Forms.Label
    Friend WithEvents lblLongEdge As System.Windows.Forms.Label
    Friend WithEvents lblInches As System.Windows.Forms.Label
    Friend WithEvents lblMilliMeters As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtShortEdgeIn As System.Windows.Forms.TextBox
    Friend WithEvents txtLongEdgeIn As System.Windows.Forms.TextBox
    Friend WithEvents txtShortEdgeMM As System.Windows.Forms.TextBox
    Friend WithEvents txtLongEdgeMM As System.Windows.Forms.TextBox
    Friend WithEvents grpScaledSize As System.Windows.Forms.GroupBox
    Friend WithEvents lblSSLongEdge As System.Windows.Forms.Label
    Friend WithEvents lblSSShortEdge As System.Windows.Forms.Label
    Friend WithEvents lblScalePercent As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtSSLongEdgeMM As System.Windows.Forms.TextBox
    Friend WithEvents txtSSShortEdgeMM As System.Windows.Forms.TextBox
    Friend WithEvents txtSSLongEdgeIn As System.Windows.Forms.TextBox
    Friend WithEvents txtSSShortEdgeIn As System.Windows.Forms.TextBox
    Friend WithEvents txtScalePercent As System.Windows.Forms.TextBox
End Class
