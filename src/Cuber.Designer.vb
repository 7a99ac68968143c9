Partial Class Cuber
    Inherits System.Windows.Forms.Form

    ' The form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pgbSpace As System.Windows.Forms.ProgressBar
    Friend WithEvents txtTried As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtRegSolvedCount As System.Windows.Forms.TextBox
    Friend WithEvents txtPalSolvedCount As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTotSolvedCount As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtUniqTotSolvedCount As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtUniqPalSolvedCount As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtUniqRegSolvedCount As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label

    ' Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.pgbSpace = New System.Windows.Forms.ProgressBar
        Me.txtRegSolvedCount = New System.Windows.Forms.TextBox
        Me.btnSearch = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTried = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPalSolvedCount = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtTotSolvedCount = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtUniqTotSolvedCount = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtUniqPalSolvedCount = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtUniqRegSolvedCount = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pgbSpace
        '
        Me.pgbSpace.Location = New System.Drawing.Point(16, 16)
        Me.pgbSpace.Maximum = 33554
        Me.pgbSpace.Minimum = 1
        Me.pgbSpace.Name = "pgbSpace"
        Me.pgbSpace.Size = New System.Drawing.Size(584, 16)
        Me.pgbSpace.Step = 1
        Me.pgbSpace.TabIndex = 0
        Me.pgbSpace.Value = 1
        '
        'txtRegSolvedCount
        '
        Me.txtRegSolvedCount.Location = New System.Drawing.Point(120, 56)
        Me.txtRegSolvedCount.Name = "txtRegSolvedCount"
        Me.txtRegSolvedCount.Size = New System.Drawing.Size(80, 20)
        Me.txtRegSolvedCount.TabIndex = 1
        Me.txtRegSolvedCount.Text = "0"
        Me.txtRegSolvedCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(456, 80)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(144, 24)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Text = "Search"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(40, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Reg. solved:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTried
        '
        Me.txtTried.Location = New System.Drawing.Point(504, 48)
        Me.txtTried.Name = "txtTried"
        Me.txtTried.Size = New System.Drawing.Size(96, 20)
        Me.txtTried.TabIndex = 4
        Me.txtTried.Text = "0"
        Me.txtTried.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(448, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 24)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "# Tried"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPalSolvedCount
        '
        Me.txtPalSolvedCount.Location = New System.Drawing.Point(120, 80)
        Me.txtPalSolvedCount.Name = "txtPalSolvedCount"
        Me.txtPalSolvedCount.Size = New System.Drawing.Size(80, 20)
        Me.txtPalSolvedCount.TabIndex = 6
        Me.txtPalSolvedCount.Text = "0"
        Me.txtPalSolvedCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 24)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Pal. solved:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtUniqRegSolvedCount)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtUniqPalSolvedCount)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtUniqTotSolvedCount)
        Me.GroupBox1.Location = New System.Drawing.Point(232, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 112)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Unique Solutions"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(16, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(208, 112)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Total Solutions"
        '
        'txtTotSolvedCount
        '
        Me.txtTotSolvedCount.Location = New System.Drawing.Point(120, 112)
        Me.txtTotSolvedCount.Name = "txtTotSolvedCount"
        Me.txtTotSolvedCount.Size = New System.Drawing.Size(80, 20)
        Me.txtTotSolvedCount.TabIndex = 11
        Me.txtTotSolvedCount.Text = "0"
        Me.txtTotSolvedCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(40, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 24)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Total solved:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUniqTotSolvedCount
        '
        Me.txtUniqTotSolvedCount.Location = New System.Drawing.Point(88, 72)
        Me.txtUniqTotSolvedCount.Name = "txtUniqTotSolvedCount"
        Me.txtUniqTotSolvedCount.Size = New System.Drawing.Size(80, 20)
        Me.txtUniqTotSolvedCount.TabIndex = 17
        Me.txtUniqTotSolvedCount.Text = "0"
        Me.txtUniqTotSolvedCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 24)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Total solved:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUniqPalSolvedCount
        '
        Me.txtUniqPalSolvedCount.Location = New System.Drawing.Point(88, 40)
        Me.txtUniqPalSolvedCount.Name = "txtUniqPalSolvedCount"
        Me.txtUniqPalSolvedCount.Size = New System.Drawing.Size(80, 20)
        Me.txtUniqPalSolvedCount.TabIndex = 15
        Me.txtUniqPalSolvedCount.Text = "0"
        Me.txtUniqPalSolvedCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 24)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Pal. solved:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtUniqRegSolvedCount
        '
        Me.txtUniqRegSolvedCount.Location = New System.Drawing.Point(88, 16)
        Me.txtUniqRegSolvedCount.Name = "txtUniqRegSolvedCount"
        Me.txtUniqRegSolvedCount.Size = New System.Drawing.Size(80, 20)
        Me.txtUniqRegSolvedCount.TabIndex = 13
        Me.txtUniqRegSolvedCount.Text = "0"
        Me.txtUniqRegSolvedCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 24)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Reg. solved:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Cuber
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(616, 166)
        Me.Controls.Add(Me.txtTotSolvedCount)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPalSolvedCount)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTried)
        Me.Controls.Add(Me.txtRegSolvedCount)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.pgbSpace)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Cuber"
        Me.Text = "Cuber"
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
