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
        Me.rdbCirc = New System.Windows.Forms.RadioButton()
        Me.rdbStr = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbCRad = New System.Windows.Forms.TextBox()
        Me.tbCLen = New System.Windows.Forms.TextBox()
        Me.tbCS = New System.Windows.Forms.TextBox()
        Me.tbCWidth = New System.Windows.Forms.TextBox()
        Me.tbKS = New System.Windows.Forms.TextBox()
        Me.tbQ0 = New System.Windows.Forms.TextBox()
        Me.btnCalc = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tbWD = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'rdbCirc
        '
        Me.rdbCirc.AutoSize = True
        Me.rdbCirc.Location = New System.Drawing.Point(13, 66)
        Me.rdbCirc.Name = "rdbCirc"
        Me.rdbCirc.Size = New System.Drawing.Size(189, 17)
        Me.rdbCirc.TabIndex = 0
        Me.rdbCirc.TabStop = True
        Me.rdbCirc.Text = "Circular launder (Circular sed. tank)"
        Me.rdbCirc.UseVisualStyleBackColor = True
        '
        'rdbStr
        '
        Me.rdbStr.AutoSize = True
        Me.rdbStr.Location = New System.Drawing.Point(13, 108)
        Me.rdbStr.Name = "rdbStr"
        Me.rdbStr.Size = New System.Drawing.Size(99, 17)
        Me.rdbStr.TabIndex = 1
        Me.rdbStr.TabStop = True
        Me.rdbStr.Text = "Straight launder"
        Me.rdbStr.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(33, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = " Launder CL radius (m)"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(253, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Discharge (m^3/s)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(274, 92)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(74, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Channel slope"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(248, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Channel width (mm)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(243, 132)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Wall roughness (mm)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(51, 129)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Launder length (m)"
        '
        'tbCRad
        '
        Me.tbCRad.Location = New System.Drawing.Point(152, 89)
        Me.tbCRad.Name = "tbCRad"
        Me.tbCRad.Size = New System.Drawing.Size(50, 20)
        Me.tbCRad.TabIndex = 8
        '
        'tbCLen
        '
        Me.tbCLen.Location = New System.Drawing.Point(152, 129)
        Me.tbCLen.Name = "tbCLen"
        Me.tbCLen.Size = New System.Drawing.Size(50, 20)
        Me.tbCLen.TabIndex = 9
        '
        'tbCS
        '
        Me.tbCS.Location = New System.Drawing.Point(353, 89)
        Me.tbCS.Name = "tbCS"
        Me.tbCS.Size = New System.Drawing.Size(50, 20)
        Me.tbCS.TabIndex = 10
        '
        'tbCWidth
        '
        Me.tbCWidth.Location = New System.Drawing.Point(353, 109)
        Me.tbCWidth.Name = "tbCWidth"
        Me.tbCWidth.Size = New System.Drawing.Size(50, 20)
        Me.tbCWidth.TabIndex = 11
        '
        'tbKS
        '
        Me.tbKS.Location = New System.Drawing.Point(353, 129)
        Me.tbKS.Name = "tbKS"
        Me.tbKS.Size = New System.Drawing.Size(50, 20)
        Me.tbKS.TabIndex = 12
        '
        'tbQ0
        '
        Me.tbQ0.Location = New System.Drawing.Point(353, 69)
        Me.tbQ0.Name = "tbQ0"
        Me.tbQ0.Size = New System.Drawing.Size(50, 20)
        Me.tbQ0.TabIndex = 13
        '
        'btnCalc
        '
        Me.btnCalc.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnCalc.Location = New System.Drawing.Point(37, 175)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(75, 23)
        Me.btnCalc.TabIndex = 14
        Me.btnCalc.Text = "Calculate"
        Me.btnCalc.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label7.Location = New System.Drawing.Point(15, 44)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 0, 3, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(157, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "SELECT LAUNDER TYPE:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label8.Location = New System.Drawing.Point(285, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "INPUT DATA:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(34, 219)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(166, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Calculated max. water depth (mm)"
        '
        'tbWD
        '
        Me.tbWD.Location = New System.Drawing.Point(214, 216)
        Me.tbWD.Name = "tbWD"
        Me.tbWD.Size = New System.Drawing.Size(50, 20)
        Me.tbWD.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.InfoText
        Me.Label10.Location = New System.Drawing.Point(119, 248)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(225, 16)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "Copyright © Selrifen Research Limited "
        '
        'btnCopy
        '
        Me.btnCopy.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnCopy.Location = New System.Drawing.Point(152, 175)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(112, 23)
        Me.btnCopy.TabIndex = 20
        Me.btnCopy.Text = "Copy to clipboard"
        Me.btnCopy.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label11.Location = New System.Drawing.Point(64, 3)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(309, 32)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Analysis relates to channels of rectangular cross-section" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "with lateral inflow over channel length" & _
            " and free discharge"
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.btnOK.Location = New System.Drawing.Point(328, 175)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 22
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 273)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.tbWD)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnCalc)
        Me.Controls.Add(Me.tbQ0)
        Me.Controls.Add(Me.tbKS)
        Me.Controls.Add(Me.tbCWidth)
        Me.Controls.Add(Me.tbCS)
        Me.Controls.Add(Me.tbCLen)
        Me.Controls.Add(Me.tbCRad)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rdbStr)
        Me.Controls.Add(Me.rdbCirc)
        Me.Name = "Form1"
        Me.Text = "Collector channel (launder) analysis"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rdbCirc As System.Windows.Forms.RadioButton
    Friend WithEvents rdbStr As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbCRad As System.Windows.Forms.TextBox
    Friend WithEvents tbCLen As System.Windows.Forms.TextBox
    Friend WithEvents tbCS As System.Windows.Forms.TextBox
    Friend WithEvents tbCWidth As System.Windows.Forms.TextBox
    Friend WithEvents tbKS As System.Windows.Forms.TextBox
    Friend WithEvents tbQ0 As System.Windows.Forms.TextBox
    Friend WithEvents btnCalc As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbWD As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button

End Class
