<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtToolRadius = New System.Windows.Forms.TextBox
        Me.TxtStepOver = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TxtCuspHeight = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.StepToCusp = New System.Windows.Forms.Button
        Me.CuspToStep = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtCuspHeightActual = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(23, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "球头刀"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(49, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "球头半径"
        '
        'TxtToolRadius
        '
        Me.TxtToolRadius.Location = New System.Drawing.Point(127, 46)
        Me.TxtToolRadius.Name = "TxtToolRadius"
        Me.TxtToolRadius.Size = New System.Drawing.Size(100, 21)
        Me.TxtToolRadius.TabIndex = 2
        '
        'TxtStepOver
        '
        Me.TxtStepOver.Location = New System.Drawing.Point(127, 105)
        Me.TxtStepOver.Name = "TxtStepOver"
        Me.TxtStepOver.Size = New System.Drawing.Size(100, 21)
        Me.TxtStepOver.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label3.Location = New System.Drawing.Point(70, 105)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "行距"
        '
        'TxtCuspHeight
        '
        Me.TxtCuspHeight.Location = New System.Drawing.Point(127, 170)
        Me.TxtCuspHeight.Name = "TxtCuspHeight"
        Me.TxtCuspHeight.Size = New System.Drawing.Size(100, 21)
        Me.TxtCuspHeight.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label4.Location = New System.Drawing.Point(70, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "残高"
        '
        'StepToCusp
        '
        Me.StepToCusp.AutoSize = True
        Me.StepToCusp.Font = New System.Drawing.Font("宋体", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.StepToCusp.Location = New System.Drawing.Point(127, 246)
        Me.StepToCusp.Name = "StepToCusp"
        Me.StepToCusp.Size = New System.Drawing.Size(92, 24)
        Me.StepToCusp.TabIndex = 7
        Me.StepToCusp.Text = "行距到残高"
        Me.StepToCusp.UseVisualStyleBackColor = True
        '
        'CuspToStep
        '
        Me.CuspToStep.AutoSize = True
        Me.CuspToStep.Font = New System.Drawing.Font("宋体", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.CuspToStep.Location = New System.Drawing.Point(127, 291)
        Me.CuspToStep.Name = "CuspToStep"
        Me.CuspToStep.Size = New System.Drawing.Size(92, 24)
        Me.CuspToStep.TabIndex = 8
        Me.CuspToStep.Text = "残高到行距"
        Me.CuspToStep.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(154, 207)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "理论值"
        '
        'TxtCuspHeightActual
        '
        Me.TxtCuspHeightActual.Location = New System.Drawing.Point(233, 170)
        Me.TxtCuspHeightActual.Name = "TxtCuspHeightActual"
        Me.TxtCuspHeightActual.ReadOnly = True
        Me.TxtCuspHeightActual.Size = New System.Drawing.Size(100, 21)
        Me.TxtCuspHeightActual.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(255, 207)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "实际值"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(257, 246)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(101, 48)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "注２：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　实际加工后的" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "残高一" & _
            "般在理论值" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "的３倍左右。"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(257, 50)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(125, 36)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "注１：" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　本程序只考虑" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "球头刀铣平面" & _
            "的情况。"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.ClientSize = New System.Drawing.Size(410, 343)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TxtCuspHeightActual)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CuspToStep)
        Me.Controls.Add(Me.StepToCusp)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtCuspHeight)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtStepOver)
        Me.Controls.Add(Me.TxtToolRadius)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "残高-行距计算         ZQY欢迎大家传播"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtToolRadius As System.Windows.Forms.TextBox
    Friend WithEvents TxtStepOver As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtCuspHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StepToCusp As System.Windows.Forms.Button
    Friend WithEvents CuspToStep As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtCuspHeightActual As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

End Class
