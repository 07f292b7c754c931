<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_hlp
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_hlp))
    Me.tbl_help = New System.Windows.Forms.TableLayoutPanel
    Me.lbl_txt_14 = New System.Windows.Forms.Label
    Me.lbl_txt_12 = New System.Windows.Forms.Label
    Me.lbl_txt_13 = New System.Windows.Forms.Label
    Me.lbl_txt_8 = New System.Windows.Forms.Label
    Me.lbl_txt_4 = New System.Windows.Forms.Label
    Me.lbl_txt_11 = New System.Windows.Forms.Label
    Me.lbl_txt_7 = New System.Windows.Forms.Label
    Me.lbl_txt_6 = New System.Windows.Forms.Label
    Me.lbl_txt_2 = New System.Windows.Forms.Label
    Me.lbl_txt_9 = New System.Windows.Forms.Label
    Me.lbl_txt_3 = New System.Windows.Forms.Label
    Me.lbl_txt_5 = New System.Windows.Forms.Label
    Me.lbl_txt_1 = New System.Windows.Forms.Label
    Me.lbl_6 = New System.Windows.Forms.Label
    Me.lbl_5 = New System.Windows.Forms.Label
    Me.lbl_2 = New System.Windows.Forms.Label
    Me.lbl_1 = New System.Windows.Forms.Label
    Me.lbl_3 = New System.Windows.Forms.Label
    Me.lbl_4 = New System.Windows.Forms.Label
    Me.lbl_7 = New System.Windows.Forms.Label
    Me.lbl_8 = New System.Windows.Forms.Label
    Me.lbl_9 = New System.Windows.Forms.Label
    Me.lbl_10 = New System.Windows.Forms.Label
    Me.lbl_11 = New System.Windows.Forms.Label
    Me.lbl_12 = New System.Windows.Forms.Label
    Me.lbl_13 = New System.Windows.Forms.Label
    Me.lbl_14 = New System.Windows.Forms.Label
    Me.lbl_txt_10 = New System.Windows.Forms.Label
    Me.lbl_info = New System.Windows.Forms.Label
    Me.pnl_a = New System.Windows.Forms.Panel
    Me.lbl_subtitle = New System.Windows.Forms.Label
    Me.lbl_title = New System.Windows.Forms.Label
    Me.pnl_c = New System.Windows.Forms.Panel
    Me.bt_close = New System.Windows.Forms.Button
    Me.lbl_main = New System.Windows.Forms.Label
    Me.tbl_help.SuspendLayout()
    Me.pnl_a.SuspendLayout()
    Me.pnl_c.SuspendLayout()
    Me.SuspendLayout()
    '
    'tbl_help
    '
    Me.tbl_help.AutoScroll = True
    Me.tbl_help.BackColor = System.Drawing.Color.Transparent
    Me.tbl_help.ColumnCount = 2
    Me.tbl_help.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
    Me.tbl_help.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 70.0!))
    Me.tbl_help.Controls.Add(Me.lbl_txt_14, 1, 13)
    Me.tbl_help.Controls.Add(Me.lbl_txt_12, 1, 11)
    Me.tbl_help.Controls.Add(Me.lbl_txt_13, 1, 12)
    Me.tbl_help.Controls.Add(Me.lbl_txt_8, 1, 7)
    Me.tbl_help.Controls.Add(Me.lbl_txt_4, 1, 3)
    Me.tbl_help.Controls.Add(Me.lbl_txt_11, 1, 10)
    Me.tbl_help.Controls.Add(Me.lbl_txt_7, 1, 6)
    Me.tbl_help.Controls.Add(Me.lbl_txt_6, 1, 5)
    Me.tbl_help.Controls.Add(Me.lbl_txt_2, 1, 1)
    Me.tbl_help.Controls.Add(Me.lbl_txt_9, 1, 8)
    Me.tbl_help.Controls.Add(Me.lbl_txt_3, 1, 2)
    Me.tbl_help.Controls.Add(Me.lbl_txt_5, 1, 4)
    Me.tbl_help.Controls.Add(Me.lbl_txt_1, 1, 0)
    Me.tbl_help.Controls.Add(Me.lbl_6, 0, 5)
    Me.tbl_help.Controls.Add(Me.lbl_5, 0, 4)
    Me.tbl_help.Controls.Add(Me.lbl_2, 0, 1)
    Me.tbl_help.Controls.Add(Me.lbl_1, 0, 0)
    Me.tbl_help.Controls.Add(Me.lbl_3, 0, 2)
    Me.tbl_help.Controls.Add(Me.lbl_4, 0, 3)
    Me.tbl_help.Controls.Add(Me.lbl_7, 0, 6)
    Me.tbl_help.Controls.Add(Me.lbl_8, 0, 7)
    Me.tbl_help.Controls.Add(Me.lbl_9, 0, 8)
    Me.tbl_help.Controls.Add(Me.lbl_10, 0, 9)
    Me.tbl_help.Controls.Add(Me.lbl_11, 0, 10)
    Me.tbl_help.Controls.Add(Me.lbl_12, 0, 11)
    Me.tbl_help.Controls.Add(Me.lbl_13, 0, 12)
    Me.tbl_help.Controls.Add(Me.lbl_14, 0, 13)
    Me.tbl_help.Controls.Add(Me.lbl_txt_10, 1, 9)
    Me.tbl_help.Location = New System.Drawing.Point(22, 126)
    Me.tbl_help.Margin = New System.Windows.Forms.Padding(0)
    Me.tbl_help.Name = "tbl_help"
    Me.tbl_help.Padding = New System.Windows.Forms.Padding(0, 0, 15, 0)
    Me.tbl_help.RowCount = 14
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle)
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.tbl_help.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
    Me.tbl_help.Size = New System.Drawing.Size(258, 172)
    Me.tbl_help.TabIndex = 0
    '
    'lbl_txt_14
    '
    Me.lbl_txt_14.AutoSize = True
    Me.lbl_txt_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_14.Location = New System.Drawing.Point(67, 182)
    Me.lbl_txt_14.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_14.Name = "lbl_txt_14"
    Me.lbl_txt_14.Size = New System.Drawing.Size(58, 14)
    Me.lbl_txt_14.TabIndex = 56
    Me.lbl_txt_14.Text = "lbl_txt_14"
    Me.lbl_txt_14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lbl_txt_12
    '
    Me.lbl_txt_12.AutoSize = True
    Me.lbl_txt_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_12.Location = New System.Drawing.Point(67, 154)
    Me.lbl_txt_12.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_12.Name = "lbl_txt_12"
    Me.lbl_txt_12.Size = New System.Drawing.Size(58, 14)
    Me.lbl_txt_12.TabIndex = 54
    Me.lbl_txt_12.Text = "lbl_txt_12"
    Me.lbl_txt_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lbl_txt_13
    '
    Me.lbl_txt_13.AutoSize = True
    Me.lbl_txt_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_13.Location = New System.Drawing.Point(67, 168)
    Me.lbl_txt_13.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_13.Name = "lbl_txt_13"
    Me.lbl_txt_13.Size = New System.Drawing.Size(58, 14)
    Me.lbl_txt_13.TabIndex = 55
    Me.lbl_txt_13.Text = "lbl_txt_13"
    '
    'lbl_txt_8
    '
    Me.lbl_txt_8.AutoSize = True
    Me.lbl_txt_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_8.Location = New System.Drawing.Point(67, 98)
    Me.lbl_txt_8.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_8.Name = "lbl_txt_8"
    Me.lbl_txt_8.Size = New System.Drawing.Size(52, 14)
    Me.lbl_txt_8.TabIndex = 52
    Me.lbl_txt_8.Text = "lbl_txt_8"
    Me.lbl_txt_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lbl_txt_4
    '
    Me.lbl_txt_4.AutoSize = True
    Me.lbl_txt_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_4.Location = New System.Drawing.Point(67, 42)
    Me.lbl_txt_4.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_4.Name = "lbl_txt_4"
    Me.lbl_txt_4.Size = New System.Drawing.Size(52, 14)
    Me.lbl_txt_4.TabIndex = 48
    Me.lbl_txt_4.Text = "lbl_txt_4"
    Me.lbl_txt_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lbl_txt_11
    '
    Me.lbl_txt_11.AutoSize = True
    Me.lbl_txt_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_11.Location = New System.Drawing.Point(67, 140)
    Me.lbl_txt_11.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_11.Name = "lbl_txt_11"
    Me.lbl_txt_11.Size = New System.Drawing.Size(57, 14)
    Me.lbl_txt_11.TabIndex = 53
    Me.lbl_txt_11.Text = "lbl_txt_11"
    '
    'lbl_txt_7
    '
    Me.lbl_txt_7.AutoSize = True
    Me.lbl_txt_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_7.Location = New System.Drawing.Point(67, 84)
    Me.lbl_txt_7.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_7.Name = "lbl_txt_7"
    Me.lbl_txt_7.Size = New System.Drawing.Size(52, 14)
    Me.lbl_txt_7.TabIndex = 51
    Me.lbl_txt_7.Text = "lbl_txt_7"
    '
    'lbl_txt_6
    '
    Me.lbl_txt_6.AutoSize = True
    Me.lbl_txt_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_6.Location = New System.Drawing.Point(67, 70)
    Me.lbl_txt_6.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_6.Name = "lbl_txt_6"
    Me.lbl_txt_6.Size = New System.Drawing.Size(52, 14)
    Me.lbl_txt_6.TabIndex = 50
    Me.lbl_txt_6.Text = "lbl_txt_6"
    Me.lbl_txt_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lbl_txt_2
    '
    Me.lbl_txt_2.AutoSize = True
    Me.lbl_txt_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_2.Location = New System.Drawing.Point(67, 14)
    Me.lbl_txt_2.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_2.Name = "lbl_txt_2"
    Me.lbl_txt_2.Size = New System.Drawing.Size(52, 14)
    Me.lbl_txt_2.TabIndex = 46
    Me.lbl_txt_2.Text = "lbl_txt_2"
    Me.lbl_txt_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lbl_txt_9
    '
    Me.lbl_txt_9.AutoSize = True
    Me.lbl_txt_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_9.Location = New System.Drawing.Point(67, 112)
    Me.lbl_txt_9.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_9.Name = "lbl_txt_9"
    Me.lbl_txt_9.Size = New System.Drawing.Size(52, 14)
    Me.lbl_txt_9.TabIndex = 51
    Me.lbl_txt_9.Text = "lbl_txt_9"
    '
    'lbl_txt_3
    '
    Me.lbl_txt_3.AutoSize = True
    Me.lbl_txt_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_3.Location = New System.Drawing.Point(67, 28)
    Me.lbl_txt_3.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_3.Name = "lbl_txt_3"
    Me.lbl_txt_3.Size = New System.Drawing.Size(52, 14)
    Me.lbl_txt_3.TabIndex = 47
    Me.lbl_txt_3.Text = "lbl_txt_3"
    '
    'lbl_txt_5
    '
    Me.lbl_txt_5.AutoSize = True
    Me.lbl_txt_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_5.Location = New System.Drawing.Point(67, 56)
    Me.lbl_txt_5.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_5.Name = "lbl_txt_5"
    Me.lbl_txt_5.Size = New System.Drawing.Size(52, 14)
    Me.lbl_txt_5.TabIndex = 49
    Me.lbl_txt_5.Text = "lbl_txt_5"
    '
    'lbl_txt_1
    '
    Me.lbl_txt_1.AutoSize = True
    Me.lbl_txt_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_1.Location = New System.Drawing.Point(67, 0)
    Me.lbl_txt_1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_1.Name = "lbl_txt_1"
    Me.lbl_txt_1.Size = New System.Drawing.Size(52, 14)
    Me.lbl_txt_1.TabIndex = 45
    Me.lbl_txt_1.Text = "lbl_txt_1"
    '
    'lbl_6
    '
    Me.lbl_6.AutoSize = True
    Me.lbl_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_6.Location = New System.Drawing.Point(0, 70)
    Me.lbl_6.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_6.Name = "lbl_6"
    Me.lbl_6.Size = New System.Drawing.Size(32, 14)
    Me.lbl_6.TabIndex = 6
    Me.lbl_6.Text = "lbl_6"
    '
    'lbl_5
    '
    Me.lbl_5.AutoSize = True
    Me.lbl_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_5.Location = New System.Drawing.Point(0, 56)
    Me.lbl_5.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_5.Name = "lbl_5"
    Me.lbl_5.Size = New System.Drawing.Size(32, 14)
    Me.lbl_5.TabIndex = 5
    Me.lbl_5.Text = "lbl_5"
    '
    'lbl_2
    '
    Me.lbl_2.AutoSize = True
    Me.lbl_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_2.Location = New System.Drawing.Point(0, 14)
    Me.lbl_2.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_2.Name = "lbl_2"
    Me.lbl_2.Size = New System.Drawing.Size(32, 14)
    Me.lbl_2.TabIndex = 2
    Me.lbl_2.Text = "lbl_2"
    Me.lbl_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lbl_1
    '
    Me.lbl_1.AutoSize = True
    Me.lbl_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_1.Location = New System.Drawing.Point(0, 0)
    Me.lbl_1.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_1.Name = "lbl_1"
    Me.lbl_1.Size = New System.Drawing.Size(32, 14)
    Me.lbl_1.TabIndex = 0
    Me.lbl_1.Text = "lbl_1"
    '
    'lbl_3
    '
    Me.lbl_3.AutoSize = True
    Me.lbl_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_3.Location = New System.Drawing.Point(0, 28)
    Me.lbl_3.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_3.Name = "lbl_3"
    Me.lbl_3.Size = New System.Drawing.Size(32, 14)
    Me.lbl_3.TabIndex = 3
    Me.lbl_3.Text = "lbl_3"
    '
    'lbl_4
    '
    Me.lbl_4.AutoSize = True
    Me.lbl_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_4.Location = New System.Drawing.Point(0, 42)
    Me.lbl_4.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_4.Name = "lbl_4"
    Me.lbl_4.Size = New System.Drawing.Size(32, 14)
    Me.lbl_4.TabIndex = 4
    Me.lbl_4.Text = "lbl_4"
    '
    'lbl_7
    '
    Me.lbl_7.AutoSize = True
    Me.lbl_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_7.Location = New System.Drawing.Point(0, 84)
    Me.lbl_7.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_7.Name = "lbl_7"
    Me.lbl_7.Size = New System.Drawing.Size(32, 14)
    Me.lbl_7.TabIndex = 17
    Me.lbl_7.Text = "lbl_7"
    '
    'lbl_8
    '
    Me.lbl_8.AutoSize = True
    Me.lbl_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_8.Location = New System.Drawing.Point(0, 98)
    Me.lbl_8.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_8.Name = "lbl_8"
    Me.lbl_8.Size = New System.Drawing.Size(32, 14)
    Me.lbl_8.TabIndex = 18
    Me.lbl_8.Text = "lbl_8"
    '
    'lbl_9
    '
    Me.lbl_9.AutoSize = True
    Me.lbl_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_9.Location = New System.Drawing.Point(0, 112)
    Me.lbl_9.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_9.Name = "lbl_9"
    Me.lbl_9.Size = New System.Drawing.Size(32, 14)
    Me.lbl_9.TabIndex = 19
    Me.lbl_9.Text = "lbl_9"
    '
    'lbl_10
    '
    Me.lbl_10.AutoSize = True
    Me.lbl_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_10.Location = New System.Drawing.Point(0, 126)
    Me.lbl_10.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_10.Name = "lbl_10"
    Me.lbl_10.Size = New System.Drawing.Size(38, 14)
    Me.lbl_10.TabIndex = 20
    Me.lbl_10.Text = "lbl_10"
    '
    'lbl_11
    '
    Me.lbl_11.AutoSize = True
    Me.lbl_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_11.Location = New System.Drawing.Point(0, 140)
    Me.lbl_11.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_11.Name = "lbl_11"
    Me.lbl_11.Size = New System.Drawing.Size(37, 14)
    Me.lbl_11.TabIndex = 21
    Me.lbl_11.Text = "lbl_11"
    '
    'lbl_12
    '
    Me.lbl_12.AutoSize = True
    Me.lbl_12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_12.Location = New System.Drawing.Point(0, 154)
    Me.lbl_12.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_12.Name = "lbl_12"
    Me.lbl_12.Size = New System.Drawing.Size(38, 14)
    Me.lbl_12.TabIndex = 22
    Me.lbl_12.Text = "lbl_12"
    '
    'lbl_13
    '
    Me.lbl_13.AutoSize = True
    Me.lbl_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_13.Location = New System.Drawing.Point(0, 168)
    Me.lbl_13.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_13.Name = "lbl_13"
    Me.lbl_13.Size = New System.Drawing.Size(38, 14)
    Me.lbl_13.TabIndex = 23
    Me.lbl_13.Text = "lbl_13"
    '
    'lbl_14
    '
    Me.lbl_14.AutoSize = True
    Me.lbl_14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_14.Location = New System.Drawing.Point(0, 182)
    Me.lbl_14.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_14.Name = "lbl_14"
    Me.lbl_14.Size = New System.Drawing.Size(38, 14)
    Me.lbl_14.TabIndex = 24
    Me.lbl_14.Text = "lbl_14"
    '
    'lbl_txt_10
    '
    Me.lbl_txt_10.AutoSize = True
    Me.lbl_txt_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_txt_10.Location = New System.Drawing.Point(67, 126)
    Me.lbl_txt_10.Margin = New System.Windows.Forms.Padding(0, 0, 3, 0)
    Me.lbl_txt_10.Name = "lbl_txt_10"
    Me.lbl_txt_10.Size = New System.Drawing.Size(58, 14)
    Me.lbl_txt_10.TabIndex = 52
    Me.lbl_txt_10.Text = "lbl_txt_10"
    Me.lbl_txt_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'lbl_info
    '
    Me.lbl_info.AutoSize = True
    Me.lbl_info.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lbl_info.Location = New System.Drawing.Point(152, 79)
    Me.lbl_info.Margin = New System.Windows.Forms.Padding(5, 0, 3, 0)
    Me.lbl_info.Name = "lbl_info"
    Me.lbl_info.Size = New System.Drawing.Size(44, 14)
    Me.lbl_info.TabIndex = 3
    Me.lbl_info.Text = "lbl_info"
    '
    'pnl_a
    '
    Me.pnl_a.Controls.Add(Me.lbl_subtitle)
    Me.pnl_a.Controls.Add(Me.lbl_title)
    Me.pnl_a.Location = New System.Drawing.Point(37, 19)
    Me.pnl_a.Name = "pnl_a"
    Me.pnl_a.Size = New System.Drawing.Size(94, 48)
    Me.pnl_a.TabIndex = 4
    '
    'lbl_subtitle
    '
    Me.lbl_subtitle.Location = New System.Drawing.Point(11, 29)
    Me.lbl_subtitle.Margin = New System.Windows.Forms.Padding(0)
    Me.lbl_subtitle.Name = "lbl_subtitle"
    Me.lbl_subtitle.Size = New System.Drawing.Size(56, 13)
    Me.lbl_subtitle.TabIndex = 1
    Me.lbl_subtitle.Text = "lbl_subtitle"
    Me.lbl_subtitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'lbl_title
    '
    Me.lbl_title.Location = New System.Drawing.Point(11, 11)
    Me.lbl_title.Margin = New System.Windows.Forms.Padding(0)
    Me.lbl_title.Name = "lbl_title"
    Me.lbl_title.Size = New System.Drawing.Size(39, 13)
    Me.lbl_title.TabIndex = 0
    Me.lbl_title.Text = "lbl_title"
    Me.lbl_title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    '
    'pnl_c
    '
    Me.pnl_c.Controls.Add(Me.bt_close)
    Me.pnl_c.Location = New System.Drawing.Point(37, 73)
    Me.pnl_c.Name = "pnl_c"
    Me.pnl_c.Padding = New System.Windows.Forms.Padding(0, 3, 0, 3)
    Me.pnl_c.Size = New System.Drawing.Size(107, 33)
    Me.pnl_c.TabIndex = 42
    '
    'bt_close
    '
    Me.bt_close.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.bt_close.FlatStyle = System.Windows.Forms.FlatStyle.System
    Me.bt_close.Location = New System.Drawing.Point(47, 5)
    Me.bt_close.Margin = New System.Windows.Forms.Padding(0)
    Me.bt_close.Name = "bt_close"
    Me.bt_close.Size = New System.Drawing.Size(47, 15)
    Me.bt_close.TabIndex = 3
    Me.bt_close.Text = "bt_close"
    Me.bt_close.UseVisualStyleBackColor = True
    '
    'lbl_main
    '
    Me.lbl_main.Location = New System.Drawing.Point(134, 49)
    Me.lbl_main.Margin = New System.Windows.Forms.Padding(0)
    Me.lbl_main.Name = "lbl_main"
    Me.lbl_main.Size = New System.Drawing.Size(77, 18)
    Me.lbl_main.TabIndex = 43
    Me.lbl_main.Text = "lbl_main"
    Me.lbl_main.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'frm_hlp
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(350, 323)
    Me.ControlBox = False
    Me.Controls.Add(Me.tbl_help)
    Me.Controls.Add(Me.lbl_info)
    Me.Controls.Add(Me.lbl_main)
    Me.Controls.Add(Me.pnl_c)
    Me.Controls.Add(Me.pnl_a)
    Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.KeyPreview = True
    Me.Name = "frm_hlp"
    Me.Text = "frm_Hlp_app"
    Me.tbl_help.ResumeLayout(False)
    Me.tbl_help.PerformLayout()
    Me.pnl_a.ResumeLayout(False)
    Me.pnl_c.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

    End Sub
    Friend WithEvents tbl_help As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lbl_6 As System.Windows.Forms.Label
    Friend WithEvents lbl_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_7 As System.Windows.Forms.Label
    Friend WithEvents lbl_8 As System.Windows.Forms.Label
    Friend WithEvents lbl_9 As System.Windows.Forms.Label
    Friend WithEvents lbl_10 As System.Windows.Forms.Label
    Friend WithEvents lbl_11 As System.Windows.Forms.Label
    Friend WithEvents lbl_12 As System.Windows.Forms.Label
    Friend WithEvents lbl_13 As System.Windows.Forms.Label
    Friend WithEvents lbl_14 As System.Windows.Forms.Label
    Friend WithEvents lbl_info As System.Windows.Forms.Label
    Friend WithEvents pnl_a As System.Windows.Forms.Panel
    Friend WithEvents lbl_subtitle As System.Windows.Forms.Label
    Friend WithEvents lbl_title As System.Windows.Forms.Label
    Friend WithEvents pnl_c As System.Windows.Forms.Panel
    Friend WithEvents bt_close As System.Windows.Forms.Button
    Friend WithEvents lbl_main As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_8 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_7 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_6 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_12 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_14 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_10 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_11 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_13 As System.Windows.Forms.Label
    Friend WithEvents lbl_txt_9 As System.Windows.Forms.Label
End Class
