<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.lblNetherX = New System.Windows.Forms.Label()
        Me.lblOverworld = New System.Windows.Forms.Label()
        Me.lblOverworldYHeader = New System.Windows.Forms.Label()
        Me.lblOverworldZHeader = New System.Windows.Forms.Label()
        Me.txtNetherZ = New System.Windows.Forms.TextBox()
        Me.txtNetherY = New System.Windows.Forms.TextBox()
        Me.txtNetherX = New System.Windows.Forms.TextBox()
        Me.lblNetherZ = New System.Windows.Forms.Label()
        Me.lblNetherY = New System.Windows.Forms.Label()
        Me.lblNether = New System.Windows.Forms.Label()
        Me.lblOverworldXHeader = New System.Windows.Forms.Label()
        Me.lblOverworldX = New System.Windows.Forms.Label()
        Me.lblOverworldY = New System.Windows.Forms.Label()
        Me.lblOverworldZ = New System.Windows.Forms.Label()
        Me.btnCalcNROW = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnCalcOWNR = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblNetherX
        '
        Me.lblNetherX.AutoSize = True
        Me.lblNetherX.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetherX.Location = New System.Drawing.Point(116, 83)
        Me.lblNetherX.Name = "lblNetherX"
        Me.lblNetherX.Size = New System.Drawing.Size(41, 45)
        Me.lblNetherX.TabIndex = 0
        Me.lblNetherX.Text = "X"
        '
        'lblOverworld
        '
        Me.lblOverworld.AutoSize = True
        Me.lblOverworld.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverworld.Location = New System.Drawing.Point(106, 207)
        Me.lblOverworld.Name = "lblOverworld"
        Me.lblOverworld.Size = New System.Drawing.Size(274, 45)
        Me.lblOverworld.TabIndex = 1
        Me.lblOverworld.Text = "Other Dimension"
        '
        'lblOverworldYHeader
        '
        Me.lblOverworldYHeader.AutoSize = True
        Me.lblOverworldYHeader.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverworldYHeader.Location = New System.Drawing.Point(225, 258)
        Me.lblOverworldYHeader.Name = "lblOverworldYHeader"
        Me.lblOverworldYHeader.Size = New System.Drawing.Size(39, 45)
        Me.lblOverworldYHeader.TabIndex = 2
        Me.lblOverworldYHeader.Text = "Y"
        '
        'lblOverworldZHeader
        '
        Me.lblOverworldZHeader.AutoSize = True
        Me.lblOverworldZHeader.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverworldZHeader.Location = New System.Drawing.Point(332, 258)
        Me.lblOverworldZHeader.Name = "lblOverworldZHeader"
        Me.lblOverworldZHeader.Size = New System.Drawing.Size(39, 45)
        Me.lblOverworldZHeader.TabIndex = 3
        Me.lblOverworldZHeader.Text = "Z"
        '
        'txtNetherZ
        '
        Me.txtNetherZ.Location = New System.Drawing.Point(310, 140)
        Me.txtNetherZ.Name = "txtNetherZ"
        Me.txtNetherZ.Size = New System.Drawing.Size(82, 23)
        Me.txtNetherZ.TabIndex = 13
        Me.txtNetherZ.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNetherY
        '
        Me.txtNetherY.Location = New System.Drawing.Point(203, 140)
        Me.txtNetherY.Name = "txtNetherY"
        Me.txtNetherY.Size = New System.Drawing.Size(82, 23)
        Me.txtNetherY.TabIndex = 12
        Me.txtNetherY.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNetherX
        '
        Me.txtNetherX.Location = New System.Drawing.Point(95, 140)
        Me.txtNetherX.Name = "txtNetherX"
        Me.txtNetherX.Size = New System.Drawing.Size(82, 23)
        Me.txtNetherX.TabIndex = 11
        Me.txtNetherX.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblNetherZ
        '
        Me.lblNetherZ.AutoSize = True
        Me.lblNetherZ.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetherZ.Location = New System.Drawing.Point(332, 83)
        Me.lblNetherZ.Name = "lblNetherZ"
        Me.lblNetherZ.Size = New System.Drawing.Size(39, 45)
        Me.lblNetherZ.TabIndex = 10
        Me.lblNetherZ.Text = "Z"
        '
        'lblNetherY
        '
        Me.lblNetherY.AutoSize = True
        Me.lblNetherY.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNetherY.Location = New System.Drawing.Point(225, 83)
        Me.lblNetherY.Name = "lblNetherY"
        Me.lblNetherY.Size = New System.Drawing.Size(39, 45)
        Me.lblNetherY.TabIndex = 9
        Me.lblNetherY.Text = "Y"
        '
        'lblNether
        '
        Me.lblNether.AutoSize = True
        Me.lblNether.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNether.Location = New System.Drawing.Point(92, 32)
        Me.lblNether.Name = "lblNether"
        Me.lblNether.Size = New System.Drawing.Size(302, 45)
        Me.lblNether.TabIndex = 8
        Me.lblNether.Text = "Current Dimension"
        '
        'lblOverworldXHeader
        '
        Me.lblOverworldXHeader.AutoSize = True
        Me.lblOverworldXHeader.Font = New System.Drawing.Font("Segoe UI", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverworldXHeader.Location = New System.Drawing.Point(116, 258)
        Me.lblOverworldXHeader.Name = "lblOverworldXHeader"
        Me.lblOverworldXHeader.Size = New System.Drawing.Size(41, 45)
        Me.lblOverworldXHeader.TabIndex = 7
        Me.lblOverworldXHeader.Text = "X"
        '
        'lblOverworldX
        '
        Me.lblOverworldX.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOverworldX.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverworldX.Location = New System.Drawing.Point(95, 315)
        Me.lblOverworldX.Name = "lblOverworldX"
        Me.lblOverworldX.Size = New System.Drawing.Size(82, 23)
        Me.lblOverworldX.TabIndex = 14
        Me.lblOverworldX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverworldY
        '
        Me.lblOverworldY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOverworldY.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverworldY.Location = New System.Drawing.Point(203, 315)
        Me.lblOverworldY.Name = "lblOverworldY"
        Me.lblOverworldY.Size = New System.Drawing.Size(82, 23)
        Me.lblOverworldY.TabIndex = 15
        Me.lblOverworldY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblOverworldZ
        '
        Me.lblOverworldZ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOverworldZ.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverworldZ.Location = New System.Drawing.Point(310, 315)
        Me.lblOverworldZ.Name = "lblOverworldZ"
        Me.lblOverworldZ.Size = New System.Drawing.Size(82, 23)
        Me.lblOverworldZ.TabIndex = 16
        Me.lblOverworldZ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCalcNROW
        '
        Me.btnCalcNROW.Location = New System.Drawing.Point(158, 181)
        Me.btnCalcNROW.Name = "btnCalcNROW"
        Me.btnCalcNROW.Size = New System.Drawing.Size(123, 23)
        Me.btnCalcNROW.TabIndex = 17
        Me.btnCalcNROW.Text = "Nether to Overworld"
        Me.btnCalcNROW.UseVisualStyleBackColor = True
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(72, 181)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 18
        Me.btnClear.Text = "Clear"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnCalcOWNR
        '
        Me.btnCalcOWNR.Location = New System.Drawing.Point(292, 181)
        Me.btnCalcOWNR.Name = "btnCalcOWNR"
        Me.btnCalcOWNR.Size = New System.Drawing.Size(123, 23)
        Me.btnCalcOWNR.TabIndex = 19
        Me.btnCalcOWNR.Text = "Overworld to Nether"
        Me.btnCalcOWNR.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 370)
        Me.Controls.Add(Me.btnCalcOWNR)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnCalcNROW)
        Me.Controls.Add(Me.lblOverworldZ)
        Me.Controls.Add(Me.lblOverworldY)
        Me.Controls.Add(Me.lblOverworldX)
        Me.Controls.Add(Me.txtNetherZ)
        Me.Controls.Add(Me.txtNetherY)
        Me.Controls.Add(Me.txtNetherX)
        Me.Controls.Add(Me.lblNetherZ)
        Me.Controls.Add(Me.lblNetherY)
        Me.Controls.Add(Me.lblNether)
        Me.Controls.Add(Me.lblOverworldXHeader)
        Me.Controls.Add(Me.lblOverworldZHeader)
        Me.Controls.Add(Me.lblOverworldYHeader)
        Me.Controls.Add(Me.lblOverworld)
        Me.Controls.Add(Me.lblNetherX)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OverNether"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblNetherX As Label
    Friend WithEvents lblOverworld As Label
    Friend WithEvents lblOverworldYHeader As Label
    Friend WithEvents lblOverworldZHeader As Label
    Friend WithEvents txtNetherZ As TextBox
    Friend WithEvents txtNetherY As TextBox
    Friend WithEvents txtNetherX As TextBox
    Friend WithEvents lblNetherZ As Label
    Friend WithEvents lblNetherY As Label
    Friend WithEvents lblNether As Label
    Friend WithEvents lblOverworldXHeader As Label
    Friend WithEvents lblOverworldX As Label
    Friend WithEvents lblOverworldY As Label
    Friend WithEvents lblOverworldZ As Label
    Friend WithEvents btnCalcNROW As Button
    Friend WithEvents btnClear As Button
    Friend WithEvents btnCalcOWNR As Button
End Class
