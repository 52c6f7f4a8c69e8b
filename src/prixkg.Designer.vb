Partial Public Class prixkg
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents V0 As System.Windows.Forms.NumericUpDown
    Friend WithEvents V1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents V2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents V3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents V4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents V5 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button1 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.V0 = New System.Windows.Forms.NumericUpDown
        Me.V1 = New System.Windows.Forms.NumericUpDown
        Me.V2 = New System.Windows.Forms.NumericUpDown
        Me.V3 = New System.Windows.Forms.NumericUpDown
        Me.V4 = New System.Windows.Forms.NumericUpDown
        Me.V5 = New System.Windows.Forms.NumericUpDown
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.V0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Section rectangulaire :"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'V0
        '
        Me.V0.DecimalPlaces = 2
        Me.V0.Location = New System.Drawing.Point(152, 8)
        Me.V0.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.V0.Name = "V0"
        Me.V0.Size = New System.Drawing.Size(80, 20)
        Me.V0.TabIndex = 1
        Me.V0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 20)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Section circulaire :"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'V1
        '
        Me.V1.DecimalPlaces = 2
        Me.V1.Location = New System.Drawing.Point(152, 36)
        Me.V1.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.V1.Name = "V1"
        Me.V1.Size = New System.Drawing.Size(80, 20)
        Me.V1.TabIndex = 3
        Me.V1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(136, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Section hexagonale :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'V2
        '
        Me.V2.DecimalPlaces = 2
        Me.V2.Location = New System.Drawing.Point(152, 64)
        Me.V2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.V2.Name = "V2"
        Me.V2.Size = New System.Drawing.Size(80, 20)
        Me.V2.TabIndex = 5
        Me.V2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 92)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(136, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Tube rectangulaire :"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'V3
        '
        Me.V3.DecimalPlaces = 2
        Me.V3.Location = New System.Drawing.Point(152, 92)
        Me.V3.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.V3.Name = "V3"
        Me.V3.Size = New System.Drawing.Size(80, 20)
        Me.V3.TabIndex = 7
        Me.V3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Tube circulaire :"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'V4
        '
        Me.V4.DecimalPlaces = 2
        Me.V4.Location = New System.Drawing.Point(152, 120)
        Me.V4.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.V4.Name = "V4"
        Me.V4.Size = New System.Drawing.Size(80, 20)
        Me.V4.TabIndex = 9
        Me.V4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(136, 20)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Tube hexagonal :"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'V5
        '
        Me.V5.DecimalPlaces = 2
        Me.V5.Location = New System.Drawing.Point(152, 148)
        Me.V5.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.V5.Name = "V5"
        Me.V5.Size = New System.Drawing.Size(80, 20)
        Me.V5.TabIndex = 11
        Me.V5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(64, 176)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 32)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "Valider"
        '
        'prixkg
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(242, 216)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.V0)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.V1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.V2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.V3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.V4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.V5)
        Me.Controls.Add(Me.Label6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "prixkg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.V0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
