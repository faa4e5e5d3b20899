Option Strict On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmScores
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.V1 = New System.Windows.Forms.Label
        Me.V2 = New System.Windows.Forms.Label
        Me.V3 = New System.Windows.Forms.Label
        Me.V4 = New System.Windows.Forms.Label
        Me.V5 = New System.Windows.Forms.Label
        Me.V6 = New System.Windows.Forms.Label
        Me.V7 = New System.Windows.Forms.Label
        Me.V8 = New System.Windows.Forms.Label
        Me.V9 = New System.Windows.Forms.Label
        Me.VRuns = New System.Windows.Forms.Label
        Me.HRuns = New System.Windows.Forms.Label
        Me.H9 = New System.Windows.Forms.Label
        Me.H8 = New System.Windows.Forms.Label
        Me.H7 = New System.Windows.Forms.Label
        Me.H6 = New System.Windows.Forms.Label
        Me.H5 = New System.Windows.Forms.Label
        Me.H4 = New System.Windows.Forms.Label
        Me.H3 = New System.Windows.Forms.Label
        Me.H2 = New System.Windows.Forms.Label
        Me.H1 = New System.Windows.Forms.Label
        Me.btnEnd = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Teal
        Me.Label1.Location = New System.Drawing.Point(26, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(386, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Welcome to Velbelio Stadium: Home of the Marmotts"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(21, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Visitor"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(21, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 17)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Home"
        '
        'V1
        '
        Me.V1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.V1.Location = New System.Drawing.Point(81, 71)
        Me.V1.Name = "V1"
        Me.V1.Size = New System.Drawing.Size(26, 23)
        Me.V1.TabIndex = 3
        '
        'V2
        '
        Me.V2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.V2.Location = New System.Drawing.Point(113, 71)
        Me.V2.Name = "V2"
        Me.V2.Size = New System.Drawing.Size(26, 23)
        Me.V2.TabIndex = 4
        '
        'V3
        '
        Me.V3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.V3.Location = New System.Drawing.Point(145, 71)
        Me.V3.Name = "V3"
        Me.V3.Size = New System.Drawing.Size(26, 23)
        Me.V3.TabIndex = 5
        '
        'V4
        '
        Me.V4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.V4.Location = New System.Drawing.Point(177, 71)
        Me.V4.Name = "V4"
        Me.V4.Size = New System.Drawing.Size(26, 23)
        Me.V4.TabIndex = 6
        '
        'V5
        '
        Me.V5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.V5.Location = New System.Drawing.Point(209, 71)
        Me.V5.Name = "V5"
        Me.V5.Size = New System.Drawing.Size(26, 23)
        Me.V5.TabIndex = 7
        '
        'V6
        '
        Me.V6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.V6.Location = New System.Drawing.Point(241, 71)
        Me.V6.Name = "V6"
        Me.V6.Size = New System.Drawing.Size(26, 23)
        Me.V6.TabIndex = 8
        '
        'V7
        '
        Me.V7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.V7.Location = New System.Drawing.Point(273, 71)
        Me.V7.Name = "V7"
        Me.V7.Size = New System.Drawing.Size(26, 23)
        Me.V7.TabIndex = 9
        '
        'V8
        '
        Me.V8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.V8.Location = New System.Drawing.Point(305, 71)
        Me.V8.Name = "V8"
        Me.V8.Size = New System.Drawing.Size(26, 23)
        Me.V8.TabIndex = 10
        '
        'V9
        '
        Me.V9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.V9.Location = New System.Drawing.Point(337, 71)
        Me.V9.Name = "V9"
        Me.V9.Size = New System.Drawing.Size(26, 23)
        Me.V9.TabIndex = 11
        '
        'VRuns
        '
        Me.VRuns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.VRuns.Location = New System.Drawing.Point(386, 71)
        Me.VRuns.Name = "VRuns"
        Me.VRuns.Size = New System.Drawing.Size(26, 23)
        Me.VRuns.TabIndex = 12
        '
        'HRuns
        '
        Me.HRuns.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HRuns.Location = New System.Drawing.Point(386, 125)
        Me.HRuns.Name = "HRuns"
        Me.HRuns.Size = New System.Drawing.Size(26, 23)
        Me.HRuns.TabIndex = 22
        '
        'H9
        '
        Me.H9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H9.Location = New System.Drawing.Point(337, 125)
        Me.H9.Name = "H9"
        Me.H9.Size = New System.Drawing.Size(26, 23)
        Me.H9.TabIndex = 21
        '
        'H8
        '
        Me.H8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H8.Location = New System.Drawing.Point(305, 125)
        Me.H8.Name = "H8"
        Me.H8.Size = New System.Drawing.Size(26, 23)
        Me.H8.TabIndex = 20
        '
        'H7
        '
        Me.H7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H7.Location = New System.Drawing.Point(273, 125)
        Me.H7.Name = "H7"
        Me.H7.Size = New System.Drawing.Size(26, 23)
        Me.H7.TabIndex = 19
        '
        'H6
        '
        Me.H6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H6.Location = New System.Drawing.Point(241, 125)
        Me.H6.Name = "H6"
        Me.H6.Size = New System.Drawing.Size(26, 23)
        Me.H6.TabIndex = 18
        '
        'H5
        '
        Me.H5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H5.Location = New System.Drawing.Point(209, 125)
        Me.H5.Name = "H5"
        Me.H5.Size = New System.Drawing.Size(26, 23)
        Me.H5.TabIndex = 17
        '
        'H4
        '
        Me.H4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H4.Location = New System.Drawing.Point(177, 125)
        Me.H4.Name = "H4"
        Me.H4.Size = New System.Drawing.Size(26, 23)
        Me.H4.TabIndex = 16
        '
        'H3
        '
        Me.H3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H3.Location = New System.Drawing.Point(145, 125)
        Me.H3.Name = "H3"
        Me.H3.Size = New System.Drawing.Size(26, 23)
        Me.H3.TabIndex = 15
        '
        'H2
        '
        Me.H2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H2.Location = New System.Drawing.Point(113, 125)
        Me.H2.Name = "H2"
        Me.H2.Size = New System.Drawing.Size(26, 23)
        Me.H2.TabIndex = 14
        '
        'H1
        '
        Me.H1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.H1.Location = New System.Drawing.Point(81, 125)
        Me.H1.Name = "H1"
        Me.H1.Size = New System.Drawing.Size(26, 23)
        Me.H1.TabIndex = 13
        '
        'btnEnd
        '
        Me.btnEnd.Location = New System.Drawing.Point(384, 167)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(38, 23)
        Me.btnEnd.TabIndex = 23
        Me.btnEnd.Text = "Exit"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'frmScores
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 191)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.HRuns)
        Me.Controls.Add(Me.H9)
        Me.Controls.Add(Me.H8)
        Me.Controls.Add(Me.H7)
        Me.Controls.Add(Me.H6)
        Me.Controls.Add(Me.H5)
        Me.Controls.Add(Me.H4)
        Me.Controls.Add(Me.H3)
        Me.Controls.Add(Me.H2)
        Me.Controls.Add(Me.H1)
        Me.Controls.Add(Me.VRuns)
        Me.Controls.Add(Me.V9)
        Me.Controls.Add(Me.V8)
        Me.Controls.Add(Me.V7)
        Me.Controls.Add(Me.V6)
        Me.Controls.Add(Me.V5)
        Me.Controls.Add(Me.V4)
        Me.Controls.Add(Me.V3)
        Me.Controls.Add(Me.V2)
        Me.Controls.Add(Me.V1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmScores"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Data Arrays Part 3: Two Dimensions"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents V1 As System.Windows.Forms.Label
    Friend WithEvents V2 As System.Windows.Forms.Label
    Friend WithEvents V3 As System.Windows.Forms.Label
    Friend WithEvents V4 As System.Windows.Forms.Label
    Friend WithEvents V5 As System.Windows.Forms.Label
    Friend WithEvents V6 As System.Windows.Forms.Label
    Friend WithEvents V7 As System.Windows.Forms.Label
    Friend WithEvents V8 As System.Windows.Forms.Label
    Friend WithEvents V9 As System.Windows.Forms.Label
    Friend WithEvents VRuns As System.Windows.Forms.Label
    Friend WithEvents HRuns As System.Windows.Forms.Label
    Friend WithEvents H9 As System.Windows.Forms.Label
    Friend WithEvents H8 As System.Windows.Forms.Label
    Friend WithEvents H7 As System.Windows.Forms.Label
    Friend WithEvents H6 As System.Windows.Forms.Label
    Friend WithEvents H5 As System.Windows.Forms.Label
    Friend WithEvents H4 As System.Windows.Forms.Label
    Friend WithEvents H3 As System.Windows.Forms.Label
    Friend WithEvents H2 As System.Windows.Forms.Label
    Friend WithEvents H1 As System.Windows.Forms.Label
    Friend WithEvents btnEnd As System.Windows.Forms.Button

End Class
