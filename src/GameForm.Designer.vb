<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GameForm
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents _fn_0 As System.Windows.Forms.Label
	Public WithEvents _Quit_0 As System.Windows.Forms.Label
	Public WithEvents _Quit_1 As System.Windows.Forms.Label
	Public WithEvents _cuore_0 As System.Windows.Forms.Label
	Public WithEvents _cuore_1 As System.Windows.Forms.Label
	Public WithEvents _fame_0 As System.Windows.Forms.Label
	Public WithEvents _fame_1 As System.Windows.Forms.Label
	Public WithEvents _bn_0 As System.Windows.Forms.Button
	Public WithEvents _bn_1 As System.Windows.Forms.Button
	Public WithEvents _bn_2 As System.Windows.Forms.Button
	Public WithEvents _bn_3 As System.Windows.Forms.Button
	Public WithEvents _bn_4 As System.Windows.Forms.Button
	Public WithEvents _bn_5 As System.Windows.Forms.Button
	Public WithEvents _bn_6 As System.Windows.Forms.Button
	Public WithEvents _bn_7 As System.Windows.Forms.Button
	Public WithEvents _bn_8 As System.Windows.Forms.Button
	Public WithEvents _bn_9 As System.Windows.Forms.Button
	Public WithEvents fn As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents bn As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
	Public WithEvents Quit As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents cuore As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents fame As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me._fn_0 = New System.Windows.Forms.Label
		Me._Quit_0 = New System.Windows.Forms.Label
		Me._Quit_1 = New System.Windows.Forms.Label
		Me._cuore_0 = New System.Windows.Forms.Label
		Me._cuore_1 = New System.Windows.Forms.Label
		Me._fame_0 = New System.Windows.Forms.Label
		Me._fame_1 = New System.Windows.Forms.Label
		Me._bn_0 = New System.Windows.Forms.Button
		Me._bn_1 = New System.Windows.Forms.Button
		Me._bn_2 = New System.Windows.Forms.Button
		Me._bn_3 = New System.Windows.Forms.Button
		Me._bn_4 = New System.Windows.Forms.Button
		Me._bn_5 = New System.Windows.Forms.Button
		Me._bn_6 = New System.Windows.Forms.Button
		Me._bn_7 = New System.Windows.Forms.Button
		Me._bn_8 = New System.Windows.Forms.Button
		Me._bn_9 = New System.Windows.Forms.Button
		Me.fn = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.bn = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(components)
		Me.Quit = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.cuore = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		Me.fame = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(components)
		CType(Me.fn, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.bn, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Quit, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.cuore, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.fame, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_Quit_0
		'
		Me._Quit_0.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me._Quit_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Quit_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Quit_0.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Quit.SetIndex(Me._Quit_0, CType(0, Short))
		Me._Quit_0.Location = New System.Drawing.Point(52, 4)
		Me._Quit_0.Name = "_Quit_0"
		Me._Quit_0.Size = New System.Drawing.Size(40, 19)
		Me._Quit_0.TabIndex = 0
		Me._Quit_0.Text = " Quit"
		Me._Quit_0.Visible = False
		'
		'_Quit_1
		'
		Me._Quit_1.BackColor = System.Drawing.SystemColors.ActiveBorder
		Me._Quit_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._Quit_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Quit_1.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Quit.SetIndex(Me._Quit_1, CType(1, Short))
		Me._Quit_1.Location = New System.Drawing.Point(4, 4)
		Me._Quit_1.Name = "_Quit_1"
		Me._Quit_1.Size = New System.Drawing.Size(40, 19)
		Me._Quit_1.TabIndex = 1
		Me._Quit_1.Text = "Help"
		'
		'_cuore_0
		'
		Me._cuore_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cuore_0.ForeColor = System.Drawing.Color.Red
		Me.cuore.SetIndex(Me._cuore_0, CType(0, Short))
		Me._cuore_0.Location = New System.Drawing.Point(300, 2)
		Me._cuore_0.Name = "_cuore_0"
		Me._cuore_0.Size = New System.Drawing.Size(22, 22)
		Me._cuore_0.TabIndex = 2
		Me._cuore_0.Text = "♥"
		Me._cuore_0.Visible = False
		'
		'_cuore_1
		'
		Me._cuore_1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._cuore_1.ForeColor = System.Drawing.Color.Red
		Me.cuore.SetIndex(Me._cuore_1, CType(1, Short))
		Me._cuore_1.Location = New System.Drawing.Point(324, 2)
		Me._cuore_1.Name = "_cuore_1"
		Me._cuore_1.Size = New System.Drawing.Size(22, 22)
		Me._cuore_1.TabIndex = 3
		Me._cuore_1.Text = "♥"
		Me._cuore_1.Visible = False
		'
		'_fame_0
		'
		Me._fame_0.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fame_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fame.SetIndex(Me._fame_0, CType(0, Short))
		Me._fame_0.Location = New System.Drawing.Point(360, 2)
		Me._fame_0.Name = "_fame_0"
		Me._fame_0.Size = New System.Drawing.Size(22, 22)
		Me._fame_0.TabIndex = 4
		Me._fame_0.Text = "♦"
		Me._fame_0.Visible = False
		'
		'_fame_1
		'
		Me._fame_1.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._fame_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.fame.SetIndex(Me._fame_1, CType(1, Short))
		Me._fame_1.Location = New System.Drawing.Point(384, 2)
		Me._fame_1.Name = "_fame_1"
		Me._fame_1.Size = New System.Drawing.Size(22, 22)
		Me._fame_1.TabIndex = 5
		Me._fame_1.Text = "♦"
		Me._fame_1.Visible = False
		'
		'_fn_0
		'
		Me._fn_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
		Me._fn_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.fn.SetIndex(Me._fn_0, CType(0, Short))
		Me._fn_0.Location = New System.Drawing.Point(4, 28)
		Me._fn_0.Name = "_fn_0"
		Me._fn_0.Size = New System.Drawing.Size(412, 44)
		Me._fn_0.TabIndex = 6
		'
		'_bn_0
		'
		Me._bn_0.BackColor = System.Drawing.SystemColors.Control
		Me._bn_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._bn_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bn.SetIndex(Me._bn_0, CType(0, Short))
		Me._bn_0.Location = New System.Drawing.Point(4, 76)
		Me._bn_0.Name = "_bn_0"
		Me._bn_0.Size = New System.Drawing.Size(412, 27)
		Me._bn_0.TabIndex = 7
		Me._bn_0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._bn_0.UseVisualStyleBackColor = False
		'
		'_bn_1
		'
		Me._bn_1.BackColor = System.Drawing.SystemColors.Control
		Me._bn_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._bn_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bn.SetIndex(Me._bn_1, CType(1, Short))
		Me._bn_1.Location = New System.Drawing.Point(4, 104)
		Me._bn_1.Name = "_bn_1"
		Me._bn_1.Size = New System.Drawing.Size(412, 27)
		Me._bn_1.TabIndex = 8
		Me._bn_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._bn_1.UseVisualStyleBackColor = False
		'
		'_bn_2
		'
		Me._bn_2.BackColor = System.Drawing.SystemColors.Control
		Me._bn_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._bn_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bn.SetIndex(Me._bn_2, CType(2, Short))
		Me._bn_2.Location = New System.Drawing.Point(4, 132)
		Me._bn_2.Name = "_bn_2"
		Me._bn_2.Size = New System.Drawing.Size(412, 27)
		Me._bn_2.TabIndex = 9
		Me._bn_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._bn_2.UseVisualStyleBackColor = False
		'
		'_bn_3
		'
		Me._bn_3.BackColor = System.Drawing.SystemColors.Control
		Me._bn_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._bn_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bn.SetIndex(Me._bn_3, CType(3, Short))
		Me._bn_3.Location = New System.Drawing.Point(4, 160)
		Me._bn_3.Name = "_bn_3"
		Me._bn_3.Size = New System.Drawing.Size(412, 27)
		Me._bn_3.TabIndex = 10
		Me._bn_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._bn_3.UseVisualStyleBackColor = False
		'
		'_bn_4
		'
		Me._bn_4.BackColor = System.Drawing.SystemColors.Control
		Me._bn_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._bn_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bn.SetIndex(Me._bn_4, CType(4, Short))
		Me._bn_4.Location = New System.Drawing.Point(4, 188)
		Me._bn_4.Name = "_bn_4"
		Me._bn_4.Size = New System.Drawing.Size(412, 27)
		Me._bn_4.TabIndex = 11
		Me._bn_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._bn_4.UseVisualStyleBackColor = False
		'
		'_bn_5
		'
		Me._bn_5.BackColor = System.Drawing.SystemColors.Control
		Me._bn_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._bn_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bn.SetIndex(Me._bn_5, CType(5, Short))
		Me._bn_5.Location = New System.Drawing.Point(4, 216)
		Me._bn_5.Name = "_bn_5"
		Me._bn_5.Size = New System.Drawing.Size(412, 27)
		Me._bn_5.TabIndex = 12
		Me._bn_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._bn_5.UseVisualStyleBackColor = False
		'
		'_bn_6
		'
		Me._bn_6.BackColor = System.Drawing.SystemColors.Control
		Me._bn_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._bn_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bn.SetIndex(Me._bn_6, CType(6, Short))
		Me._bn_6.Location = New System.Drawing.Point(4, 244)
		Me._bn_6.Name = "_bn_6"
		Me._bn_6.Size = New System.Drawing.Size(412, 27)
		Me._bn_6.TabIndex = 13
		Me._bn_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._bn_6.UseVisualStyleBackColor = False
		'
		'_bn_7
		'
		Me._bn_7.BackColor = System.Drawing.SystemColors.Control
		Me._bn_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._bn_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bn.SetIndex(Me._bn_7, CType(7, Short))
		Me._bn_7.Location = New System.Drawing.Point(4, 272)
		Me._bn_7.Name = "_bn_7"
		Me._bn_7.Size = New System.Drawing.Size(412, 27)
		Me._bn_7.TabIndex = 14
		Me._bn_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._bn_7.UseVisualStyleBackColor = False
		'
		'_bn_8
		'
		Me._bn_8.BackColor = System.Drawing.SystemColors.Control
		Me._bn_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._bn_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bn.SetIndex(Me._bn_8, CType(8, Short))
		Me._bn_8.Location = New System.Drawing.Point(4, 300)
		Me._bn_8.Name = "_bn_8"
		Me._bn_8.Size = New System.Drawing.Size(412, 27)
		Me._bn_8.TabIndex = 15
		Me._bn_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._bn_8.UseVisualStyleBackColor = False
		'
		'_bn_9
		'
		Me._bn_9.BackColor = System.Drawing.SystemColors.Control
		Me._bn_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._bn_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.bn.SetIndex(Me._bn_9, CType(9, Short))
		Me._bn_9.Location = New System.Drawing.Point(4, 328)
		Me._bn_9.Name = "_bn_9"
		Me._bn_9.Size = New System.Drawing.Size(412, 27)
		Me._bn_9.TabIndex = 16
		Me._bn_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me._bn_9.UseVisualStyleBackColor = False
		'
		'GameForm
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(420, 360)
		Me.ControlBox = False
		Me.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
		Me.Name = "GameForm"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Controls.Add(Me._bn_0)
		Me.Controls.Add(Me._bn_1)
		Me.Controls.Add(Me._bn_2)
		Me.Controls.Add(Me._bn_3)
		Me.Controls.Add(Me._bn_4)
		Me.Controls.Add(Me._bn_5)
		Me.Controls.Add(Me._bn_6)
		Me.Controls.Add(Me._bn_7)
		Me.Controls.Add(Me._bn_8)
		Me.Controls.Add(Me._bn_9)
		Me.Controls.Add(Me._fn_0)
		Me.Controls.Add(Me._Quit_0)
		Me.Controls.Add(Me._Quit_1)
		Me.Controls.Add(Me._cuore_0)
		Me.Controls.Add(Me._cuore_1)
		Me.Controls.Add(Me._fame_0)
		Me.Controls.Add(Me._fame_1)
		CType(Me.fn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.bn, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Quit, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.cuore, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.fame, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
