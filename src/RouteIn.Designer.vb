<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RouteIn
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RTEView = New System.Windows.Forms.DataGridView()
        Me.Route_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Waypoints = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Latitude = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Longitude = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RTEView2 = New System.Windows.Forms.DataGridView()
        Me.RTE_Name2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Waypoints2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Latitude2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Longitude2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CrossView = New System.Windows.Forms.DataGridView()
        Me.Waypoint_ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Latitude_ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Longitude_ = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.RTEView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RTEView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CrossView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RTEView
        '
        Me.RTEView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RTEView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Route_Name, Me.Waypoints, Me.Latitude, Me.Longitude})
        Me.RTEView.Location = New System.Drawing.Point(302, 41)
        Me.RTEView.Name = "RTEView"
        Me.RTEView.Size = New System.Drawing.Size(444, 188)
        Me.RTEView.TabIndex = 0
        '
        'Route_Name
        '
        Me.Route_Name.HeaderText = "Name"
        Me.Route_Name.Name = "Route_Name"
        '
        'Waypoints
        '
        Me.Waypoints.HeaderText = "Waypoints"
        Me.Waypoints.Name = "Waypoints"
        '
        'Latitude
        '
        Me.Latitude.HeaderText = "Latitude"
        Me.Latitude.Name = "Latitude"
        '
        'Longitude
        '
        Me.Longitude.HeaderText = "Longitude"
        Me.Longitude.Name = "Longitude"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(24, 66)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(91, 17)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Search name:"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(24, 106)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(163, 17)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Search intersection between:"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(24, 169)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(144, 17)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "Search routes for a point:"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox1.Location = New System.Drawing.Point(193, 65)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(77, 20)
        Me.TextBox1.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox2.Location = New System.Drawing.Point(193, 105)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(77, 20)
        Me.TextBox2.TabIndex = 5
        '
        'TextBox3
        '
        Me.TextBox3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox3.Location = New System.Drawing.Point(193, 131)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(77, 20)
        Me.TextBox3.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(156, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "and:"
        '
        'TextBox4
        '
        Me.TextBox4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TextBox4.Location = New System.Drawing.Point(193, 169)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(77, 20)
        Me.TextBox4.TabIndex = 8
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(24, 208)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(246, 21)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "SEARCH"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(299, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "MESSAGE!!!"
        '
        'RTEView2
        '
        Me.RTEView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RTEView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RTE_Name2, Me.Waypoints2, Me.Latitude2, Me.Longitude2})
        Me.RTEView2.Location = New System.Drawing.Point(300, 252)
        Me.RTEView2.Name = "RTEView2"
        Me.RTEView2.Size = New System.Drawing.Size(445, 166)
        Me.RTEView2.TabIndex = 12
        Me.RTEView2.Visible = False
        '
        'RTE_Name2
        '
        Me.RTE_Name2.HeaderText = "Name2"
        Me.RTE_Name2.Name = "RTE_Name2"
        '
        'Waypoints2
        '
        Me.Waypoints2.HeaderText = "Waypoints2"
        Me.Waypoints2.Name = "Waypoints2"
        '
        'Latitude2
        '
        Me.Latitude2.HeaderText = "Latitude2"
        Me.Latitude2.Name = "Latitude2"
        '
        'Longitude2
        '
        Me.Longitude2.HeaderText = "Longitude2"
        Me.Longitude2.Name = "Longitude2"
        '
        'CrossView
        '
        Me.CrossView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CrossView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Waypoint_, Me.Latitude_, Me.Longitude_})
        Me.CrossView.Location = New System.Drawing.Point(302, 85)
        Me.CrossView.Name = "CrossView"
        Me.CrossView.Size = New System.Drawing.Size(343, 91)
        Me.CrossView.TabIndex = 13
        '
        'Waypoint_
        '
        Me.Waypoint_.HeaderText = "Waypoint_"
        Me.Waypoint_.Name = "Waypoint_"
        Me.Waypoint_.ReadOnly = True
        '
        'Latitude_
        '
        Me.Latitude_.HeaderText = "Latitude_"
        Me.Latitude_.Name = "Latitude_"
        Me.Latitude_.ReadOnly = True
        '
        'Longitude_
        '
        Me.Longitude_.HeaderText = "Longitude_"
        Me.Longitude_.Name = "Longitude_"
        Me.Longitude_.ReadOnly = True
        '
        'RouteIn
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(778, 246)
        Me.Controls.Add(Me.CrossView)
        Me.Controls.Add(Me.RTEView2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.RTEView)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(786, 273)
        Me.MinimumSize = New System.Drawing.Size(786, 273)
        Me.Name = "RouteIn"
        Me.Text = "Route Informations"
        CType(Me.RTEView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTEView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CrossView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RTEView As System.Windows.Forms.DataGridView
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Route_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waypoints As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Latitude As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Longitude As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RTEView2 As System.Windows.Forms.DataGridView
    Friend WithEvents RTE_Name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Waypoints2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Latitude2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Longitude2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CrossView As System.Windows.Forms.DataGridView
    Friend WithEvents Waypoint_ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Latitude_ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Longitude_ As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
