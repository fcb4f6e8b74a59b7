<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalendarioAnual
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalendarioAnual))
        Me.DataTable1 = New System.Data.DataTable()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.JrCalendar1 = New EventosNet.JRCalendar()
        Me.JrCalendar2 = New EventosNet.JRCalendar()
        Me.JrCalendar3 = New EventosNet.JRCalendar()
        Me.JrCalendar4 = New EventosNet.JRCalendar()
        Me.JrCalendar5 = New EventosNet.JRCalendar()
        Me.JrCalendar6 = New EventosNet.JRCalendar()
        Me.JrCalendar7 = New EventosNet.JRCalendar()
        Me.JrCalendar8 = New EventosNet.JRCalendar()
        Me.JrCalendar9 = New EventosNet.JRCalendar()
        Me.JrCalendar10 = New EventosNet.JRCalendar()
        Me.JrCalendar11 = New EventosNet.JRCalendar()
        Me.JrCalendar12 = New EventosNet.JRCalendar()
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataTable1
        '
        Me.DataTable1.TableName = "Table1"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar1)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar2)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar3)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar4)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar5)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar6)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar7)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar8)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar9)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar10)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar11)
        Me.FlowLayoutPanel1.Controls.Add(Me.JrCalendar12)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(5, 8)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(1211, 587)
        Me.FlowLayoutPanel1.TabIndex = 17
        '
        'JrCalendar1
        '
        Me.JrCalendar1.AutoSize = True
        Me.JrCalendar1.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar1.Location = New System.Drawing.Point(3, 3)
        Me.JrCalendar1.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar1.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar1.Name = "JrCalendar1"
        Me.JrCalendar1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar1.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar1.TabIndex = 17
        '
        'JrCalendar2
        '
        Me.JrCalendar2.AutoSize = True
        Me.JrCalendar2.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar2.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar2.Location = New System.Drawing.Point(305, 3)
        Me.JrCalendar2.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar2.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar2.Name = "JrCalendar2"
        Me.JrCalendar2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar2.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar2.TabIndex = 18
        '
        'JrCalendar3
        '
        Me.JrCalendar3.AutoSize = True
        Me.JrCalendar3.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar3.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar3.Location = New System.Drawing.Point(607, 3)
        Me.JrCalendar3.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar3.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar3.Name = "JrCalendar3"
        Me.JrCalendar3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar3.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar3.TabIndex = 19
        '
        'JrCalendar4
        '
        Me.JrCalendar4.AutoSize = True
        Me.JrCalendar4.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar4.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar4.Location = New System.Drawing.Point(909, 3)
        Me.JrCalendar4.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar4.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar4.Name = "JrCalendar4"
        Me.JrCalendar4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar4.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar4.TabIndex = 20
        '
        'JrCalendar5
        '
        Me.JrCalendar5.AutoSize = True
        Me.JrCalendar5.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar5.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar5.Location = New System.Drawing.Point(3, 198)
        Me.JrCalendar5.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar5.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar5.Name = "JrCalendar5"
        Me.JrCalendar5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar5.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar5.TabIndex = 24
        '
        'JrCalendar6
        '
        Me.JrCalendar6.AutoSize = True
        Me.JrCalendar6.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar6.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar6.Location = New System.Drawing.Point(305, 198)
        Me.JrCalendar6.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar6.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar6.Name = "JrCalendar6"
        Me.JrCalendar6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar6.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar6.TabIndex = 23
        '
        'JrCalendar7
        '
        Me.JrCalendar7.AutoSize = True
        Me.JrCalendar7.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar7.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar7.Location = New System.Drawing.Point(607, 198)
        Me.JrCalendar7.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar7.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar7.Name = "JrCalendar7"
        Me.JrCalendar7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar7.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar7.TabIndex = 22
        '
        'JrCalendar8
        '
        Me.JrCalendar8.AutoSize = True
        Me.JrCalendar8.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar8.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar8.Location = New System.Drawing.Point(909, 198)
        Me.JrCalendar8.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar8.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar8.Name = "JrCalendar8"
        Me.JrCalendar8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar8.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar8.TabIndex = 21
        '
        'JrCalendar9
        '
        Me.JrCalendar9.AutoSize = True
        Me.JrCalendar9.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar9.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar9.Location = New System.Drawing.Point(3, 393)
        Me.JrCalendar9.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar9.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar9.Name = "JrCalendar9"
        Me.JrCalendar9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar9.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar9.TabIndex = 28
        '
        'JrCalendar10
        '
        Me.JrCalendar10.AutoSize = True
        Me.JrCalendar10.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar10.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar10.Location = New System.Drawing.Point(305, 393)
        Me.JrCalendar10.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar10.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar10.Name = "JrCalendar10"
        Me.JrCalendar10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar10.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar10.TabIndex = 27
        '
        'JrCalendar11
        '
        Me.JrCalendar11.AutoSize = True
        Me.JrCalendar11.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar11.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar11.Location = New System.Drawing.Point(607, 393)
        Me.JrCalendar11.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar11.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar11.Name = "JrCalendar11"
        Me.JrCalendar11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar11.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar11.TabIndex = 26
        '
        'JrCalendar12
        '
        Me.JrCalendar12.AutoSize = True
        Me.JrCalendar12.BackColor = System.Drawing.SystemColors.Control
        Me.JrCalendar12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.JrCalendar12.Cursor = System.Windows.Forms.Cursors.Default
        Me.JrCalendar12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JrCalendar12.Location = New System.Drawing.Point(909, 393)
        Me.JrCalendar12.MaximumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar12.MinimumSize = New System.Drawing.Size(296, 189)
        Me.JrCalendar12.Name = "JrCalendar12"
        Me.JrCalendar12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JrCalendar12.Size = New System.Drawing.Size(296, 189)
        Me.JrCalendar12.TabIndex = 25
        '
        'CalendarioAnual
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1224, 601)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "CalendarioAnual"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Calendario Anual"
        CType(Me.DataTable1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataTable1 As DataTable
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents JrCalendar4 As JRCalendar
    Friend WithEvents JrCalendar3 As JRCalendar
    Friend WithEvents JrCalendar2 As JRCalendar
    Friend WithEvents JrCalendar1 As JRCalendar
    Friend WithEvents JrCalendar5 As JRCalendar
    Friend WithEvents JrCalendar6 As JRCalendar
    Friend WithEvents JrCalendar7 As JRCalendar
    Friend WithEvents JrCalendar8 As JRCalendar
    Friend WithEvents JrCalendar9 As JRCalendar
    Friend WithEvents JrCalendar10 As JRCalendar
    Friend WithEvents JrCalendar11 As JRCalendar
    Friend WithEvents JrCalendar12 As JRCalendar
End Class
