<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SBPmain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SmartButton01 = New System.Windows.Forms.Button()
        Me.XposMouse01Label = New System.Windows.Forms.Label()
        Me.XposMouse01Value = New System.Windows.Forms.Label()
        Me.YposMouse01Value = New System.Windows.Forms.Label()
        Me.YposMouse01Label = New System.Windows.Forms.Label()
        Me.YposCenterValue = New System.Windows.Forms.Label()
        Me.YposCenterLabel = New System.Windows.Forms.Label()
        Me.XposCenterValue = New System.Windows.Forms.Label()
        Me.XposCenterLabel = New System.Windows.Forms.Label()
        Me.YposCheckLabel = New System.Windows.Forms.Label()
        Me.XposCheckValue = New System.Windows.Forms.Label()
        Me.XposCheckLabel = New System.Windows.Forms.Label()
        Me.YposCheckValue = New System.Windows.Forms.Label()
        Me.ArcCheckVectorLabel = New System.Windows.Forms.Label()
        Me.SinusCheckVectorValue = New System.Windows.Forms.Label()
        Me.SinusCheckVectorLabel = New System.Windows.Forms.Label()
        Me.CosinusCheckVectorLabel = New System.Windows.Forms.Label()
        Me.RadiusCheckVectorValue = New System.Windows.Forms.Label()
        Me.RadiusCheckVectorLabel = New System.Windows.Forms.Label()
        Me.ArcCheckVectorValue = New System.Windows.Forms.Label()
        Me.CosinusCheckVectorValue = New System.Windows.Forms.Label()
        Me.ArcMouseVector01Value = New System.Windows.Forms.Label()
        Me.ArcMouseVector01Label = New System.Windows.Forms.Label()
        Me.SinusMouseVector01Value = New System.Windows.Forms.Label()
        Me.SinusMouseVector01Label = New System.Windows.Forms.Label()
        Me.CosinusMouseVector01Value = New System.Windows.Forms.Label()
        Me.CosinusMouseVector01Label = New System.Windows.Forms.Label()
        Me.RadiusMouseVector01Value = New System.Windows.Forms.Label()
        Me.RadiusMouseVector01Label = New System.Windows.Forms.Label()
        Me.Button01ResultValue = New System.Windows.Forms.Label()
        Me.Button01ResultLabel = New System.Windows.Forms.Label()
        Me.SmartButton02 = New System.Windows.Forms.Button()
        Me.Button02ResultValue = New System.Windows.Forms.Label()
        Me.YposMouse02Value = New System.Windows.Forms.Label()
        Me.YposMouse02Label = New System.Windows.Forms.Label()
        Me.XposMouse02Value = New System.Windows.Forms.Label()
        Me.XposMouse02Label = New System.Windows.Forms.Label()
        Me.Button03PictureBox = New System.Windows.Forms.PictureBox()
        Me.SmartButton03 = New System.Windows.Forms.Button()
        Me.Button03ResultValue = New System.Windows.Forms.Label()
        Me.Button03ResultLabel = New System.Windows.Forms.Label()
        Me.YposMouse03Value = New System.Windows.Forms.Label()
        Me.YposMouse03Label = New System.Windows.Forms.Label()
        Me.XposMouse03Value = New System.Windows.Forms.Label()
        Me.XposMouse03Label = New System.Windows.Forms.Label()
        Me.ArcMouseVector03Value = New System.Windows.Forms.Label()
        Me.ArcMouseVector03Label = New System.Windows.Forms.Label()
        Me.Button01DataGroup = New System.Windows.Forms.GroupBox()
        Me.Button02ResultLabel = New System.Windows.Forms.Label()
        Me.Button02DataGroup = New System.Windows.Forms.GroupBox()
        Me.Button03DataGroup = New System.Windows.Forms.GroupBox()
        CType(Me.Button03PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Button01DataGroup.SuspendLayout()
        Me.Button02DataGroup.SuspendLayout()
        Me.Button03DataGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'SmartButton01
        '
        Me.SmartButton01.Location = New System.Drawing.Point(12, 12)
        Me.SmartButton01.Name = "SmartButton01"
        Me.SmartButton01.Size = New System.Drawing.Size(200, 200)
        Me.SmartButton01.TabIndex = 0
        Me.SmartButton01.Text = "SmartButton01"
        Me.SmartButton01.UseVisualStyleBackColor = True
        '
        'XposMouse01Label
        '
        Me.XposMouse01Label.AutoSize = True
        Me.XposMouse01Label.Location = New System.Drawing.Point(6, 23)
        Me.XposMouse01Label.Name = "XposMouse01Label"
        Me.XposMouse01Label.Size = New System.Drawing.Size(101, 13)
        Me.XposMouse01Label.TabIndex = 1
        Me.XposMouse01Label.Text = "X position on button"
        '
        'XposMouse01Value
        '
        Me.XposMouse01Value.AutoSize = True
        Me.XposMouse01Value.Location = New System.Drawing.Point(153, 23)
        Me.XposMouse01Value.Name = "XposMouse01Value"
        Me.XposMouse01Value.Size = New System.Drawing.Size(13, 13)
        Me.XposMouse01Value.TabIndex = 2
        Me.XposMouse01Value.Text = "--"
        '
        'YposMouse01Value
        '
        Me.YposMouse01Value.AutoSize = True
        Me.YposMouse01Value.Location = New System.Drawing.Point(153, 51)
        Me.YposMouse01Value.Name = "YposMouse01Value"
        Me.YposMouse01Value.Size = New System.Drawing.Size(13, 13)
        Me.YposMouse01Value.TabIndex = 4
        Me.YposMouse01Value.Text = "--"
        '
        'YposMouse01Label
        '
        Me.YposMouse01Label.AutoSize = True
        Me.YposMouse01Label.Location = New System.Drawing.Point(6, 51)
        Me.YposMouse01Label.Name = "YposMouse01Label"
        Me.YposMouse01Label.Size = New System.Drawing.Size(101, 13)
        Me.YposMouse01Label.TabIndex = 3
        Me.YposMouse01Label.Text = "Y position on button"
        '
        'YposCenterValue
        '
        Me.YposCenterValue.AutoSize = True
        Me.YposCenterValue.Location = New System.Drawing.Point(153, 107)
        Me.YposCenterValue.Name = "YposCenterValue"
        Me.YposCenterValue.Size = New System.Drawing.Size(13, 13)
        Me.YposCenterValue.TabIndex = 8
        Me.YposCenterValue.Text = "--"
        '
        'YposCenterLabel
        '
        Me.YposCenterLabel.AutoSize = True
        Me.YposCenterLabel.Location = New System.Drawing.Point(6, 107)
        Me.YposCenterLabel.Name = "YposCenterLabel"
        Me.YposCenterLabel.Size = New System.Drawing.Size(86, 13)
        Me.YposCenterLabel.TabIndex = 7
        Me.YposCenterLabel.Text = "Y position center"
        '
        'XposCenterValue
        '
        Me.XposCenterValue.AutoSize = True
        Me.XposCenterValue.Location = New System.Drawing.Point(153, 79)
        Me.XposCenterValue.Name = "XposCenterValue"
        Me.XposCenterValue.Size = New System.Drawing.Size(13, 13)
        Me.XposCenterValue.TabIndex = 6
        Me.XposCenterValue.Text = "--"
        '
        'XposCenterLabel
        '
        Me.XposCenterLabel.AutoSize = True
        Me.XposCenterLabel.Location = New System.Drawing.Point(6, 79)
        Me.XposCenterLabel.Name = "XposCenterLabel"
        Me.XposCenterLabel.Size = New System.Drawing.Size(86, 13)
        Me.XposCenterLabel.TabIndex = 5
        Me.XposCenterLabel.Text = "X position center"
        '
        'YposCheckLabel
        '
        Me.YposCheckLabel.AutoSize = True
        Me.YposCheckLabel.Location = New System.Drawing.Point(6, 163)
        Me.YposCheckLabel.Name = "YposCheckLabel"
        Me.YposCheckLabel.Size = New System.Drawing.Size(109, 13)
        Me.YposCheckLabel.TabIndex = 11
        Me.YposCheckLabel.Text = "Y position checkpoint"
        '
        'XposCheckValue
        '
        Me.XposCheckValue.AutoSize = True
        Me.XposCheckValue.Location = New System.Drawing.Point(153, 135)
        Me.XposCheckValue.Name = "XposCheckValue"
        Me.XposCheckValue.Size = New System.Drawing.Size(13, 13)
        Me.XposCheckValue.TabIndex = 10
        Me.XposCheckValue.Text = "--"
        '
        'XposCheckLabel
        '
        Me.XposCheckLabel.AutoSize = True
        Me.XposCheckLabel.Location = New System.Drawing.Point(6, 135)
        Me.XposCheckLabel.Name = "XposCheckLabel"
        Me.XposCheckLabel.Size = New System.Drawing.Size(109, 13)
        Me.XposCheckLabel.TabIndex = 9
        Me.XposCheckLabel.Text = "X position checkpoint"
        '
        'YposCheckValue
        '
        Me.YposCheckValue.AutoSize = True
        Me.YposCheckValue.Location = New System.Drawing.Point(153, 163)
        Me.YposCheckValue.Name = "YposCheckValue"
        Me.YposCheckValue.Size = New System.Drawing.Size(13, 13)
        Me.YposCheckValue.TabIndex = 12
        Me.YposCheckValue.Text = "--"
        '
        'ArcCheckVectorLabel
        '
        Me.ArcCheckVectorLabel.AutoSize = True
        Me.ArcCheckVectorLabel.Location = New System.Drawing.Point(6, 275)
        Me.ArcCheckVectorLabel.Name = "ArcCheckVectorLabel"
        Me.ArcCheckVectorLabel.Size = New System.Drawing.Size(86, 13)
        Me.ArcCheckVectorLabel.TabIndex = 19
        Me.ArcCheckVectorLabel.Text = "Arc checkvector"
        '
        'SinusCheckVectorValue
        '
        Me.SinusCheckVectorValue.AutoSize = True
        Me.SinusCheckVectorValue.Location = New System.Drawing.Point(153, 247)
        Me.SinusCheckVectorValue.Name = "SinusCheckVectorValue"
        Me.SinusCheckVectorValue.Size = New System.Drawing.Size(13, 13)
        Me.SinusCheckVectorValue.TabIndex = 18
        Me.SinusCheckVectorValue.Text = "--"
        '
        'SinusCheckVectorLabel
        '
        Me.SinusCheckVectorLabel.AutoSize = True
        Me.SinusCheckVectorLabel.Location = New System.Drawing.Point(6, 247)
        Me.SinusCheckVectorLabel.Name = "SinusCheckVectorLabel"
        Me.SinusCheckVectorLabel.Size = New System.Drawing.Size(96, 13)
        Me.SinusCheckVectorLabel.TabIndex = 17
        Me.SinusCheckVectorLabel.Text = "Sinus checkvector"
        '
        'CosinusCheckVectorLabel
        '
        Me.CosinusCheckVectorLabel.AutoSize = True
        Me.CosinusCheckVectorLabel.Location = New System.Drawing.Point(6, 219)
        Me.CosinusCheckVectorLabel.Name = "CosinusCheckVectorLabel"
        Me.CosinusCheckVectorLabel.Size = New System.Drawing.Size(107, 13)
        Me.CosinusCheckVectorLabel.TabIndex = 15
        Me.CosinusCheckVectorLabel.Text = "Cosinus checkvector"
        '
        'RadiusCheckVectorValue
        '
        Me.RadiusCheckVectorValue.AutoSize = True
        Me.RadiusCheckVectorValue.Location = New System.Drawing.Point(153, 191)
        Me.RadiusCheckVectorValue.Name = "RadiusCheckVectorValue"
        Me.RadiusCheckVectorValue.Size = New System.Drawing.Size(13, 13)
        Me.RadiusCheckVectorValue.TabIndex = 14
        Me.RadiusCheckVectorValue.Text = "--"
        '
        'RadiusCheckVectorLabel
        '
        Me.RadiusCheckVectorLabel.AutoSize = True
        Me.RadiusCheckVectorLabel.Location = New System.Drawing.Point(6, 191)
        Me.RadiusCheckVectorLabel.Name = "RadiusCheckVectorLabel"
        Me.RadiusCheckVectorLabel.Size = New System.Drawing.Size(103, 13)
        Me.RadiusCheckVectorLabel.TabIndex = 13
        Me.RadiusCheckVectorLabel.Text = "Radius checkvector"
        '
        'ArcCheckVectorValue
        '
        Me.ArcCheckVectorValue.AutoSize = True
        Me.ArcCheckVectorValue.Location = New System.Drawing.Point(153, 275)
        Me.ArcCheckVectorValue.Name = "ArcCheckVectorValue"
        Me.ArcCheckVectorValue.Size = New System.Drawing.Size(13, 13)
        Me.ArcCheckVectorValue.TabIndex = 20
        Me.ArcCheckVectorValue.Text = "--"
        '
        'CosinusCheckVectorValue
        '
        Me.CosinusCheckVectorValue.AutoSize = True
        Me.CosinusCheckVectorValue.Location = New System.Drawing.Point(153, 219)
        Me.CosinusCheckVectorValue.Name = "CosinusCheckVectorValue"
        Me.CosinusCheckVectorValue.Size = New System.Drawing.Size(13, 13)
        Me.CosinusCheckVectorValue.TabIndex = 16
        Me.CosinusCheckVectorValue.Text = "--"
        '
        'ArcMouseVector01Value
        '
        Me.ArcMouseVector01Value.AutoSize = True
        Me.ArcMouseVector01Value.Location = New System.Drawing.Point(153, 387)
        Me.ArcMouseVector01Value.Name = "ArcMouseVector01Value"
        Me.ArcMouseVector01Value.Size = New System.Drawing.Size(13, 13)
        Me.ArcMouseVector01Value.TabIndex = 28
        Me.ArcMouseVector01Value.Text = "--"
        '
        'ArcMouseVector01Label
        '
        Me.ArcMouseVector01Label.AutoSize = True
        Me.ArcMouseVector01Label.Location = New System.Drawing.Point(6, 387)
        Me.ArcMouseVector01Label.Name = "ArcMouseVector01Label"
        Me.ArcMouseVector01Label.Size = New System.Drawing.Size(87, 13)
        Me.ArcMouseVector01Label.TabIndex = 27
        Me.ArcMouseVector01Label.Text = "Arc mousevector"
        '
        'SinusMouseVector01Value
        '
        Me.SinusMouseVector01Value.AutoSize = True
        Me.SinusMouseVector01Value.Location = New System.Drawing.Point(153, 359)
        Me.SinusMouseVector01Value.Name = "SinusMouseVector01Value"
        Me.SinusMouseVector01Value.Size = New System.Drawing.Size(13, 13)
        Me.SinusMouseVector01Value.TabIndex = 26
        Me.SinusMouseVector01Value.Text = "--"
        '
        'SinusMouseVector01Label
        '
        Me.SinusMouseVector01Label.AutoSize = True
        Me.SinusMouseVector01Label.Location = New System.Drawing.Point(6, 359)
        Me.SinusMouseVector01Label.Name = "SinusMouseVector01Label"
        Me.SinusMouseVector01Label.Size = New System.Drawing.Size(97, 13)
        Me.SinusMouseVector01Label.TabIndex = 25
        Me.SinusMouseVector01Label.Text = "Sinus mousevector"
        '
        'CosinusMouseVector01Value
        '
        Me.CosinusMouseVector01Value.AutoSize = True
        Me.CosinusMouseVector01Value.Location = New System.Drawing.Point(153, 331)
        Me.CosinusMouseVector01Value.Name = "CosinusMouseVector01Value"
        Me.CosinusMouseVector01Value.Size = New System.Drawing.Size(13, 13)
        Me.CosinusMouseVector01Value.TabIndex = 24
        Me.CosinusMouseVector01Value.Text = "--"
        '
        'CosinusMouseVector01Label
        '
        Me.CosinusMouseVector01Label.AutoSize = True
        Me.CosinusMouseVector01Label.Location = New System.Drawing.Point(6, 331)
        Me.CosinusMouseVector01Label.Name = "CosinusMouseVector01Label"
        Me.CosinusMouseVector01Label.Size = New System.Drawing.Size(108, 13)
        Me.CosinusMouseVector01Label.TabIndex = 23
        Me.CosinusMouseVector01Label.Text = "Cosinus mousevector"
        '
        'RadiusMouseVector01Value
        '
        Me.RadiusMouseVector01Value.AutoSize = True
        Me.RadiusMouseVector01Value.Location = New System.Drawing.Point(153, 303)
        Me.RadiusMouseVector01Value.Name = "RadiusMouseVector01Value"
        Me.RadiusMouseVector01Value.Size = New System.Drawing.Size(13, 13)
        Me.RadiusMouseVector01Value.TabIndex = 22
        Me.RadiusMouseVector01Value.Text = "--"
        '
        'RadiusMouseVector01Label
        '
        Me.RadiusMouseVector01Label.AutoSize = True
        Me.RadiusMouseVector01Label.Location = New System.Drawing.Point(6, 303)
        Me.RadiusMouseVector01Label.Name = "RadiusMouseVector01Label"
        Me.RadiusMouseVector01Label.Size = New System.Drawing.Size(104, 13)
        Me.RadiusMouseVector01Label.TabIndex = 21
        Me.RadiusMouseVector01Label.Text = "Radius mousevector"
        '
        'Button01ResultValue
        '
        Me.Button01ResultValue.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Button01ResultValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Button01ResultValue.Location = New System.Drawing.Point(152, 231)
        Me.Button01ResultValue.Name = "Button01ResultValue"
        Me.Button01ResultValue.Size = New System.Drawing.Size(60, 20)
        Me.Button01ResultValue.TabIndex = 30
        Me.Button01ResultValue.Text = "--"
        Me.Button01ResultValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button01ResultLabel
        '
        Me.Button01ResultLabel.Location = New System.Drawing.Point(9, 231)
        Me.Button01ResultLabel.Name = "Button01ResultLabel"
        Me.Button01ResultLabel.Size = New System.Drawing.Size(114, 20)
        Me.Button01ResultLabel.TabIndex = 29
        Me.Button01ResultLabel.Text = "Location mouse cursor"
        Me.Button01ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SmartButton02
        '
        Me.SmartButton02.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmartButton02.Location = New System.Drawing.Point(531, 12)
        Me.SmartButton02.Name = "SmartButton02"
        Me.SmartButton02.Size = New System.Drawing.Size(120, 120)
        Me.SmartButton02.TabIndex = 31
        Me.SmartButton02.Text = "SmartButton02"
        Me.SmartButton02.UseVisualStyleBackColor = True
        '
        'Button02ResultValue
        '
        Me.Button02ResultValue.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Button02ResultValue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Button02ResultValue.Location = New System.Drawing.Point(531, 155)
        Me.Button02ResultValue.Name = "Button02ResultValue"
        Me.Button02ResultValue.Size = New System.Drawing.Size(120, 20)
        Me.Button02ResultValue.TabIndex = 32
        Me.Button02ResultValue.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'YposMouse02Value
        '
        Me.YposMouse02Value.AutoSize = True
        Me.YposMouse02Value.Location = New System.Drawing.Point(130, 51)
        Me.YposMouse02Value.Name = "YposMouse02Value"
        Me.YposMouse02Value.Size = New System.Drawing.Size(13, 13)
        Me.YposMouse02Value.TabIndex = 36
        Me.YposMouse02Value.Text = "--"
        '
        'YposMouse02Label
        '
        Me.YposMouse02Label.AutoSize = True
        Me.YposMouse02Label.Location = New System.Drawing.Point(6, 51)
        Me.YposMouse02Label.Name = "YposMouse02Label"
        Me.YposMouse02Label.Size = New System.Drawing.Size(101, 13)
        Me.YposMouse02Label.TabIndex = 35
        Me.YposMouse02Label.Text = "Y position on button"
        '
        'XposMouse02Value
        '
        Me.XposMouse02Value.AutoSize = True
        Me.XposMouse02Value.Location = New System.Drawing.Point(130, 23)
        Me.XposMouse02Value.Name = "XposMouse02Value"
        Me.XposMouse02Value.Size = New System.Drawing.Size(13, 13)
        Me.XposMouse02Value.TabIndex = 34
        Me.XposMouse02Value.Text = "--"
        '
        'XposMouse02Label
        '
        Me.XposMouse02Label.AutoSize = True
        Me.XposMouse02Label.Location = New System.Drawing.Point(6, 23)
        Me.XposMouse02Label.Name = "XposMouse02Label"
        Me.XposMouse02Label.Size = New System.Drawing.Size(101, 13)
        Me.XposMouse02Label.TabIndex = 33
        Me.XposMouse02Label.Text = "X position on button"
        '
        'Button03PictureBox
        '
        Me.Button03PictureBox.Image = My.Resources.Resources.Arrrow
        Me.Button03PictureBox.Location = New System.Drawing.Point(615, 206)
        Me.Button03PictureBox.Name = "Button03PictureBox"
        Me.Button03PictureBox.Size = New System.Drawing.Size(62, 62)
        Me.Button03PictureBox.TabIndex = 38
        Me.Button03PictureBox.TabStop = False
        '
        'SmartButton03
        '
        Me.SmartButton03.Image = My.Resources.Resources.Button
        Me.SmartButton03.Location = New System.Drawing.Point(531, 206)
        Me.SmartButton03.Name = "SmartButton03"
        Me.SmartButton03.Size = New System.Drawing.Size(62, 62)
        Me.SmartButton03.TabIndex = 37
        Me.SmartButton03.UseVisualStyleBackColor = True
        '
        'Button03ResultValue
        '
        Me.Button03ResultValue.AutoSize = True
        Me.Button03ResultValue.Location = New System.Drawing.Point(125, 16)
        Me.Button03ResultValue.Name = "Button03ResultValue"
        Me.Button03ResultValue.Size = New System.Drawing.Size(13, 13)
        Me.Button03ResultValue.TabIndex = 44
        Me.Button03ResultValue.Text = "--"
        '
        'Button03ResultLabel
        '
        Me.Button03ResultLabel.AutoSize = True
        Me.Button03ResultLabel.Location = New System.Drawing.Point(6, 16)
        Me.Button03ResultLabel.Name = "Button03ResultLabel"
        Me.Button03ResultLabel.Size = New System.Drawing.Size(114, 13)
        Me.Button03ResultLabel.TabIndex = 43
        Me.Button03ResultLabel.Text = "Location mouse cursor"
        '
        'YposMouse03Value
        '
        Me.YposMouse03Value.AutoSize = True
        Me.YposMouse03Value.Location = New System.Drawing.Point(125, 78)
        Me.YposMouse03Value.Name = "YposMouse03Value"
        Me.YposMouse03Value.Size = New System.Drawing.Size(13, 13)
        Me.YposMouse03Value.TabIndex = 42
        Me.YposMouse03Value.Text = "--"
        '
        'YposMouse03Label
        '
        Me.YposMouse03Label.AutoSize = True
        Me.YposMouse03Label.Location = New System.Drawing.Point(6, 78)
        Me.YposMouse03Label.Name = "YposMouse03Label"
        Me.YposMouse03Label.Size = New System.Drawing.Size(101, 13)
        Me.YposMouse03Label.TabIndex = 41
        Me.YposMouse03Label.Text = "Y position on button"
        '
        'XposMouse03Value
        '
        Me.XposMouse03Value.AutoSize = True
        Me.XposMouse03Value.Location = New System.Drawing.Point(125, 47)
        Me.XposMouse03Value.Name = "XposMouse03Value"
        Me.XposMouse03Value.Size = New System.Drawing.Size(13, 13)
        Me.XposMouse03Value.TabIndex = 40
        Me.XposMouse03Value.Text = "--"
        '
        'XposMouse03Label
        '
        Me.XposMouse03Label.AutoSize = True
        Me.XposMouse03Label.Location = New System.Drawing.Point(6, 47)
        Me.XposMouse03Label.Name = "XposMouse03Label"
        Me.XposMouse03Label.Size = New System.Drawing.Size(101, 13)
        Me.XposMouse03Label.TabIndex = 39
        Me.XposMouse03Label.Text = "X position on button"
        '
        'ArcMouseVector03Value
        '
        Me.ArcMouseVector03Value.AutoSize = True
        Me.ArcMouseVector03Value.Location = New System.Drawing.Point(125, 109)
        Me.ArcMouseVector03Value.Name = "ArcMouseVector03Value"
        Me.ArcMouseVector03Value.Size = New System.Drawing.Size(13, 13)
        Me.ArcMouseVector03Value.TabIndex = 46
        Me.ArcMouseVector03Value.Text = "--"
        '
        'ArcMouseVector03Label
        '
        Me.ArcMouseVector03Label.AutoSize = True
        Me.ArcMouseVector03Label.Location = New System.Drawing.Point(6, 109)
        Me.ArcMouseVector03Label.Name = "ArcMouseVector03Label"
        Me.ArcMouseVector03Label.Size = New System.Drawing.Size(87, 13)
        Me.ArcMouseVector03Label.TabIndex = 45
        Me.ArcMouseVector03Label.Text = "Arc mousevector"
        '
        'Button01DataGroup
        '
        Me.Button01DataGroup.Controls.Add(Me.XposMouse01Label)
        Me.Button01DataGroup.Controls.Add(Me.XposMouse01Value)
        Me.Button01DataGroup.Controls.Add(Me.YposMouse01Label)
        Me.Button01DataGroup.Controls.Add(Me.YposMouse01Value)
        Me.Button01DataGroup.Controls.Add(Me.RadiusMouseVector01Label)
        Me.Button01DataGroup.Controls.Add(Me.RadiusMouseVector01Value)
        Me.Button01DataGroup.Controls.Add(Me.CosinusMouseVector01Label)
        Me.Button01DataGroup.Controls.Add(Me.CosinusMouseVector01Value)
        Me.Button01DataGroup.Controls.Add(Me.SinusMouseVector01Label)
        Me.Button01DataGroup.Controls.Add(Me.SinusMouseVector01Value)
        Me.Button01DataGroup.Controls.Add(Me.ArcMouseVector01Label)
        Me.Button01DataGroup.Controls.Add(Me.ArcMouseVector01Value)
        Me.Button01DataGroup.Controls.Add(Me.RadiusCheckVectorLabel)
        Me.Button01DataGroup.Controls.Add(Me.XposCenterLabel)
        Me.Button01DataGroup.Controls.Add(Me.XposCenterValue)
        Me.Button01DataGroup.Controls.Add(Me.ArcCheckVectorValue)
        Me.Button01DataGroup.Controls.Add(Me.YposCenterLabel)
        Me.Button01DataGroup.Controls.Add(Me.ArcCheckVectorLabel)
        Me.Button01DataGroup.Controls.Add(Me.YposCenterValue)
        Me.Button01DataGroup.Controls.Add(Me.SinusCheckVectorValue)
        Me.Button01DataGroup.Controls.Add(Me.XposCheckLabel)
        Me.Button01DataGroup.Controls.Add(Me.SinusCheckVectorLabel)
        Me.Button01DataGroup.Controls.Add(Me.XposCheckValue)
        Me.Button01DataGroup.Controls.Add(Me.CosinusCheckVectorValue)
        Me.Button01DataGroup.Controls.Add(Me.YposCheckLabel)
        Me.Button01DataGroup.Controls.Add(Me.CosinusCheckVectorLabel)
        Me.Button01DataGroup.Controls.Add(Me.YposCheckValue)
        Me.Button01DataGroup.Controls.Add(Me.RadiusCheckVectorValue)
        Me.Button01DataGroup.Location = New System.Drawing.Point(229, 12)
        Me.Button01DataGroup.Name = "Button01DataGroup"
        Me.Button01DataGroup.Size = New System.Drawing.Size(286, 414)
        Me.Button01DataGroup.TabIndex = 47
        Me.Button01DataGroup.TabStop = False
        Me.Button01DataGroup.Text = "SmartButton01 data"
        '
        'Button02ResultLabel
        '
        Me.Button02ResultLabel.Location = New System.Drawing.Point(528, 135)
        Me.Button02ResultLabel.Name = "Button02ResultLabel"
        Me.Button02ResultLabel.Size = New System.Drawing.Size(40, 20)
        Me.Button02ResultLabel.TabIndex = 48
        Me.Button02ResultLabel.Text = "Code"
        Me.Button02ResultLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button02DataGroup
        '
        Me.Button02DataGroup.Controls.Add(Me.XposMouse02Label)
        Me.Button02DataGroup.Controls.Add(Me.XposMouse02Value)
        Me.Button02DataGroup.Controls.Add(Me.YposMouse02Label)
        Me.Button02DataGroup.Controls.Add(Me.YposMouse02Value)
        Me.Button02DataGroup.Location = New System.Drawing.Point(668, 12)
        Me.Button02DataGroup.Name = "Button02DataGroup"
        Me.Button02DataGroup.Size = New System.Drawing.Size(208, 76)
        Me.Button02DataGroup.TabIndex = 49
        Me.Button02DataGroup.TabStop = False
        Me.Button02DataGroup.Text = "SmartButton02 data"
        '
        'Button03DataGroup
        '
        Me.Button03DataGroup.Controls.Add(Me.Button03ResultLabel)
        Me.Button03DataGroup.Controls.Add(Me.XposMouse03Label)
        Me.Button03DataGroup.Controls.Add(Me.XposMouse03Value)
        Me.Button03DataGroup.Controls.Add(Me.YposMouse03Label)
        Me.Button03DataGroup.Controls.Add(Me.ArcMouseVector03Value)
        Me.Button03DataGroup.Controls.Add(Me.YposMouse03Value)
        Me.Button03DataGroup.Controls.Add(Me.ArcMouseVector03Label)
        Me.Button03DataGroup.Controls.Add(Me.Button03ResultValue)
        Me.Button03DataGroup.Location = New System.Drawing.Point(530, 288)
        Me.Button03DataGroup.Name = "Button03DataGroup"
        Me.Button03DataGroup.Size = New System.Drawing.Size(346, 138)
        Me.Button03DataGroup.TabIndex = 50
        Me.Button03DataGroup.TabStop = False
        Me.Button03DataGroup.Text = "SmartButton03 data"
        '
        'SBPmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(887, 437)
        Me.Controls.Add(Me.Button03DataGroup)
        Me.Controls.Add(Me.Button02DataGroup)
        Me.Controls.Add(Me.Button02ResultLabel)
        Me.Controls.Add(Me.Button01DataGroup)
        Me.Controls.Add(Me.Button03PictureBox)
        Me.Controls.Add(Me.SmartButton03)
        Me.Controls.Add(Me.Button01ResultLabel)
        Me.Controls.Add(Me.Button01ResultValue)
        Me.Controls.Add(Me.Button02ResultValue)
        Me.Controls.Add(Me.SmartButton02)
        Me.Controls.Add(Me.SmartButton01)
        Me.Name = "SBPmain"
        Me.Text = "Smart Button Project"
        CType(Me.Button03PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Button01DataGroup.ResumeLayout(False)
        Me.Button01DataGroup.PerformLayout()
        Me.Button02DataGroup.ResumeLayout(False)
        Me.Button02DataGroup.PerformLayout()
        Me.Button03DataGroup.ResumeLayout(False)
        Me.Button03DataGroup.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SmartButton01 As Button
    Friend WithEvents XposMouse01Label As Label
    Friend WithEvents XposMouse01Value As Label
    Friend WithEvents YposMouse01Value As Label
    Friend WithEvents YposMouse01Label As Label
    Friend WithEvents YposCenterValue As Label
    Friend WithEvents YposCenterLabel As Label
    Friend WithEvents XposCenterValue As Label
    Friend WithEvents XposCenterLabel As Label
    Friend WithEvents YposCheckLabel As Label
    Friend WithEvents XposCheckValue As Label
    Friend WithEvents XposCheckLabel As Label
    Friend WithEvents YposCheckValue As Label
    Friend WithEvents ArcCheckVectorLabel As Label
    Friend WithEvents SinusCheckVectorValue As Label
    Friend WithEvents SinusCheckVectorLabel As Label
    Friend WithEvents CosinusCheckVectorLabel As Label
    Friend WithEvents RadiusCheckVectorValue As Label
    Friend WithEvents RadiusCheckVectorLabel As Label
    Friend WithEvents ArcCheckVectorValue As Label
    Friend WithEvents CosinusCheckVectorValue As Label
    Friend WithEvents ArcMouseVector01Value As Label
    Friend WithEvents ArcMouseVector01Label As Label
    Friend WithEvents SinusMouseVector01Value As Label
    Friend WithEvents SinusMouseVector01Label As Label
    Friend WithEvents CosinusMouseVector01Value As Label
    Friend WithEvents CosinusMouseVector01Label As Label
    Friend WithEvents RadiusMouseVector01Value As Label
    Friend WithEvents RadiusMouseVector01Label As Label
    Friend WithEvents Button01ResultValue As Label
    Friend WithEvents Button01ResultLabel As Label
    Friend WithEvents SmartButton02 As Button
    Friend WithEvents Button02ResultValue As Label
    Friend WithEvents YposMouse02Value As Label
    Friend WithEvents YposMouse02Label As Label
    Friend WithEvents XposMouse02Value As Label
    Friend WithEvents XposMouse02Label As Label
    Friend WithEvents SmartButton03 As Button
    Friend WithEvents Button03PictureBox As PictureBox
    Friend WithEvents Button03ResultValue As Label
    Friend WithEvents Button03ResultLabel As Label
    Friend WithEvents YposMouse03Value As Label
    Friend WithEvents YposMouse03Label As Label
    Friend WithEvents XposMouse03Value As Label
    Friend WithEvents XposMouse03Label As Label
    Friend WithEvents ArcMouseVector03Value As Label
    Friend WithEvents ArcMouseVector03Label As Label
    Friend WithEvents Button01DataGroup As GroupBox
    Friend WithEvents Button02ResultLabel As Label
    Friend WithEvents Button02DataGroup As GroupBox
    Friend WithEvents Button03DataGroup As GroupBox
End Class
