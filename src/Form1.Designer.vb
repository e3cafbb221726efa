<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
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
        Me.MainPagePanel = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Txt_Comment = New System.Windows.Forms.Label()
        Me.Txt_FinalAmt = New System.Windows.Forms.TextBox()
        Me.Txt_InitialAmt = New System.Windows.Forms.TextBox()
        Me.CBox_FinalCurrency = New System.Windows.Forms.ComboBox()
        Me.CBox_InitialCurrency = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Lbl_Reset = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Lbl_TotalInWords = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Lbl_Total = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Txt_200_cedis = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Txt_100_cedis = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Txt_50_cedis = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Txt_20_cedis = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Txt_10_cedis = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Txt_5_cedis = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Txt_2_cedis = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Txt_1_cedi = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Txt_50_pass = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Txt_20_pass = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Txt_10_pass = New System.Windows.Forms.Label()
        Me.Input_Txt_200_cedis = New System.Windows.Forms.TextBox()
        Me.Input_Txt_100_cedis = New System.Windows.Forms.TextBox()
        Me.Input_Txt_50_cedis = New System.Windows.Forms.TextBox()
        Me.Input_Txt_20_cedis = New System.Windows.Forms.TextBox()
        Me.Input_Txt_10_cedis = New System.Windows.Forms.TextBox()
        Me.Input_Txt_5_cedis = New System.Windows.Forms.TextBox()
        Me.Input_Txt_2_cedis = New System.Windows.Forms.TextBox()
        Me.Input_Txt_1_cedis = New System.Windows.Forms.TextBox()
        Me.Input_Txt_50_pass = New System.Windows.Forms.TextBox()
        Me.Input_Txt_20_pass = New System.Windows.Forms.TextBox()
        Me.Input_Txt_10_pass = New System.Windows.Forms.TextBox()
        Me.TopTitlebarPanel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BTN_Setting = New System.Windows.Forms.Button()
        Me.MainPagePanel.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TopTitlebarPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainPagePanel
        '
        Me.MainPagePanel.Controls.Add(Me.Panel6)
        Me.MainPagePanel.Controls.Add(Me.Panel2)
        Me.MainPagePanel.Controls.Add(Me.Panel1)
        Me.MainPagePanel.Controls.Add(Me.TopTitlebarPanel1)
        Me.MainPagePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPagePanel.Location = New System.Drawing.Point(0, 0)
        Me.MainPagePanel.Name = "MainPagePanel"
        Me.MainPagePanel.Size = New System.Drawing.Size(424, 701)
        Me.MainPagePanel.TabIndex = 0
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Teal
        Me.Panel6.Controls.Add(Me.Txt_Comment)
        Me.Panel6.Controls.Add(Me.Txt_FinalAmt)
        Me.Panel6.Controls.Add(Me.Txt_InitialAmt)
        Me.Panel6.Controls.Add(Me.CBox_FinalCurrency)
        Me.Panel6.Controls.Add(Me.CBox_InitialCurrency)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 625)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(424, 76)
        Me.Panel6.TabIndex = 3
        '
        'Txt_Comment
        '
        Me.Txt_Comment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_Comment.Font = New System.Drawing.Font("Century Gothic", 15.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_Comment.ForeColor = System.Drawing.SystemColors.Control
        Me.Txt_Comment.Location = New System.Drawing.Point(63, 2)
        Me.Txt_Comment.Name = "Txt_Comment"
        Me.Txt_Comment.Size = New System.Drawing.Size(317, 26)
        Me.Txt_Comment.TabIndex = 0
        Me.Txt_Comment.Text = "Money Calculator"
        '
        'Txt_FinalAmt
        '
        Me.Txt_FinalAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_FinalAmt.Location = New System.Drawing.Point(326, 32)
        Me.Txt_FinalAmt.Name = "Txt_FinalAmt"
        Me.Txt_FinalAmt.ReadOnly = True
        Me.Txt_FinalAmt.Size = New System.Drawing.Size(92, 23)
        Me.Txt_FinalAmt.TabIndex = 1
        '
        'Txt_InitialAmt
        '
        Me.Txt_InitialAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txt_InitialAmt.Location = New System.Drawing.Point(111, 34)
        Me.Txt_InitialAmt.Name = "Txt_InitialAmt"
        Me.Txt_InitialAmt.Size = New System.Drawing.Size(89, 23)
        Me.Txt_InitialAmt.TabIndex = 1
        '
        'CBox_FinalCurrency
        '
        Me.CBox_FinalCurrency.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CBox_FinalCurrency.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CBox_FinalCurrency.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBox_FinalCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBox_FinalCurrency.FormattingEnabled = True
        Me.CBox_FinalCurrency.Items.AddRange(New Object() {"EUR", "GHȻ", "US Dollar", "Pound Sterling"})
        Me.CBox_FinalCurrency.Location = New System.Drawing.Point(218, 33)
        Me.CBox_FinalCurrency.Name = "CBox_FinalCurrency"
        Me.CBox_FinalCurrency.Size = New System.Drawing.Size(83, 24)
        Me.CBox_FinalCurrency.TabIndex = 0
        Me.CBox_FinalCurrency.Text = "...Select..."
        '
        'CBox_InitialCurrency
        '
        Me.CBox_InitialCurrency.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CBox_InitialCurrency.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CBox_InitialCurrency.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CBox_InitialCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBox_InitialCurrency.FormattingEnabled = True
        Me.CBox_InitialCurrency.Items.AddRange(New Object() {"EUR", "GHȻ", "US Dollar", "Pound Sterling"})
        Me.CBox_InitialCurrency.Location = New System.Drawing.Point(3, 33)
        Me.CBox_InitialCurrency.Name = "CBox_InitialCurrency"
        Me.CBox_InitialCurrency.Size = New System.Drawing.Size(97, 24)
        Me.CBox_InitialCurrency.TabIndex = 0
        Me.CBox_InitialCurrency.Text = "...Select..."
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 575)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(424, 50)
        Me.Panel2.TabIndex = 2
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Red
        Me.Panel5.Controls.Add(Me.Lbl_Reset)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(59, 50)
        Me.Panel5.TabIndex = 5
        '
        'Lbl_Reset
        '
        Me.Lbl_Reset.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_Reset.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Lbl_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Reset.ForeColor = System.Drawing.SystemColors.Control
        Me.Lbl_Reset.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Reset.Name = "Lbl_Reset"
        Me.Lbl_Reset.Size = New System.Drawing.Size(59, 50)
        Me.Lbl_Reset.TabIndex = 0
        Me.Lbl_Reset.Text = "C"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.Lbl_TotalInWords)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(59, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(226, 50)
        Me.Panel4.TabIndex = 4
        '
        'Lbl_TotalInWords
        '
        Me.Lbl_TotalInWords.BackColor = System.Drawing.Color.Transparent
        Me.Lbl_TotalInWords.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lbl_TotalInWords.Font = New System.Drawing.Font("Century Gothic", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_TotalInWords.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Lbl_TotalInWords.Location = New System.Drawing.Point(5, 10)
        Me.Lbl_TotalInWords.Name = "Lbl_TotalInWords"
        Me.Lbl_TotalInWords.Size = New System.Drawing.Size(217, 37)
        Me.Lbl_TotalInWords.TabIndex = 3
        Me.Lbl_TotalInWords.Text = ""
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Teal
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Lbl_Total)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.Panel3.ForeColor = System.Drawing.SystemColors.Control
        Me.Panel3.Location = New System.Drawing.Point(285, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(139, 50)
        Me.Panel3.TabIndex = 2
        '
        'Lbl_Total
        '
        Me.Lbl_Total.Dock = System.Windows.Forms.DockStyle.Right
        Me.Lbl_Total.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lbl_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold)
        Me.Lbl_Total.Location = New System.Drawing.Point(0, 0)
        Me.Lbl_Total.Name = "Lbl_Total"
        Me.Lbl_Total.Size = New System.Drawing.Size(137, 48)
        Me.Lbl_Total.TabIndex = 0
        Me.Lbl_Total.Text = "0"
        Me.Lbl_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 59)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(424, 516)
        Me.Panel1.TabIndex = 1
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 41.92366!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 24.58751!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.48883!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_200_cedis, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_100_cedis, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_50_cedis, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_20_cedis, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label9, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_10_cedis, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label11, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_5_cedis, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label13, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_2_cedis, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_1_cedi, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label17, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_50_pass, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label19, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_20_pass, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label21, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Txt_10_pass, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_200_cedis, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_100_cedis, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_50_cedis, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_20_cedis, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_10_cedis, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_5_cedis, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_2_cedis, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_1_cedis, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_50_pass, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_20_pass, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Input_Txt_10_pass, 1, 10)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 11
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.090908!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.902913!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.126214!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 9.708738!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(424, 516)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label1.Location = New System.Drawing.Point(4, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 45)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "GHȻ 200.00"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_200_cedis
        '
        Me.Txt_200_cedis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_200_cedis.AutoSize = True
        Me.Txt_200_cedis.BackColor = System.Drawing.Color.Transparent
        Me.Txt_200_cedis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_200_cedis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_200_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_200_cedis.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_200_cedis.Location = New System.Drawing.Point(285, 1)
        Me.Txt_200_cedis.Name = "Txt_200_cedis"
        Me.Txt_200_cedis.Size = New System.Drawing.Size(135, 45)
        Me.Txt_200_cedis.TabIndex = 0
        Me.Txt_200_cedis.Text = "-"
        Me.Txt_200_cedis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label3.Location = New System.Drawing.Point(4, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(170, 45)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "GHȻ 100.00"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_100_cedis
        '
        Me.Txt_100_cedis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_100_cedis.AutoSize = True
        Me.Txt_100_cedis.BackColor = System.Drawing.Color.Transparent
        Me.Txt_100_cedis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_100_cedis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_100_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_100_cedis.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_100_cedis.Location = New System.Drawing.Point(285, 47)
        Me.Txt_100_cedis.Name = "Txt_100_cedis"
        Me.Txt_100_cedis.Size = New System.Drawing.Size(135, 45)
        Me.Txt_100_cedis.TabIndex = 0
        Me.Txt_100_cedis.Text = "-"
        Me.Txt_100_cedis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label5.Location = New System.Drawing.Point(4, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(170, 45)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "GHȻ 50.00"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_50_cedis
        '
        Me.Txt_50_cedis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_50_cedis.AutoSize = True
        Me.Txt_50_cedis.BackColor = System.Drawing.Color.Transparent
        Me.Txt_50_cedis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_50_cedis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_50_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_50_cedis.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_50_cedis.Location = New System.Drawing.Point(285, 93)
        Me.Txt_50_cedis.Name = "Txt_50_cedis"
        Me.Txt_50_cedis.Size = New System.Drawing.Size(135, 45)
        Me.Txt_50_cedis.TabIndex = 0
        Me.Txt_50_cedis.Text = "-"
        Me.Txt_50_cedis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label7.Location = New System.Drawing.Point(4, 139)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(170, 45)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "GHȻ 20.00"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_20_cedis
        '
        Me.Txt_20_cedis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_20_cedis.AutoSize = True
        Me.Txt_20_cedis.BackColor = System.Drawing.Color.Transparent
        Me.Txt_20_cedis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_20_cedis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_20_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_20_cedis.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_20_cedis.Location = New System.Drawing.Point(285, 139)
        Me.Txt_20_cedis.Name = "Txt_20_cedis"
        Me.Txt_20_cedis.Size = New System.Drawing.Size(135, 45)
        Me.Txt_20_cedis.TabIndex = 0
        Me.Txt_20_cedis.Text = "-"
        Me.Txt_20_cedis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label9.Location = New System.Drawing.Point(4, 185)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(170, 45)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "GHȻ 10.00"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_10_cedis
        '
        Me.Txt_10_cedis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_10_cedis.AutoSize = True
        Me.Txt_10_cedis.BackColor = System.Drawing.Color.Transparent
        Me.Txt_10_cedis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_10_cedis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_10_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_10_cedis.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_10_cedis.Location = New System.Drawing.Point(285, 185)
        Me.Txt_10_cedis.Name = "Txt_10_cedis"
        Me.Txt_10_cedis.Size = New System.Drawing.Size(135, 45)
        Me.Txt_10_cedis.TabIndex = 0
        Me.Txt_10_cedis.Text = "-"
        Me.Txt_10_cedis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label11.Location = New System.Drawing.Point(4, 231)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(170, 45)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "GHȻ 5.00"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_5_cedis
        '
        Me.Txt_5_cedis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_5_cedis.AutoSize = True
        Me.Txt_5_cedis.BackColor = System.Drawing.Color.Transparent
        Me.Txt_5_cedis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_5_cedis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_5_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_5_cedis.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_5_cedis.Location = New System.Drawing.Point(285, 231)
        Me.Txt_5_cedis.Name = "Txt_5_cedis"
        Me.Txt_5_cedis.Size = New System.Drawing.Size(135, 45)
        Me.Txt_5_cedis.TabIndex = 0
        Me.Txt_5_cedis.Text = "-"
        Me.Txt_5_cedis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label13.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label13.Location = New System.Drawing.Point(4, 277)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(170, 45)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "GHȻ 2.00"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_2_cedis
        '
        Me.Txt_2_cedis.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_2_cedis.AutoSize = True
        Me.Txt_2_cedis.BackColor = System.Drawing.Color.Transparent
        Me.Txt_2_cedis.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_2_cedis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_2_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_2_cedis.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_2_cedis.Location = New System.Drawing.Point(285, 277)
        Me.Txt_2_cedis.Name = "Txt_2_cedis"
        Me.Txt_2_cedis.Size = New System.Drawing.Size(135, 45)
        Me.Txt_2_cedis.TabIndex = 0
        Me.Txt_2_cedis.Text = "-"
        Me.Txt_2_cedis.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label15.Location = New System.Drawing.Point(4, 323)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(170, 45)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "GHȻ 1.00"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_1_cedi
        '
        Me.Txt_1_cedi.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_1_cedi.AutoSize = True
        Me.Txt_1_cedi.BackColor = System.Drawing.Color.Transparent
        Me.Txt_1_cedi.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_1_cedi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_1_cedi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_1_cedi.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_1_cedi.Location = New System.Drawing.Point(285, 323)
        Me.Txt_1_cedi.Name = "Txt_1_cedi"
        Me.Txt_1_cedi.Size = New System.Drawing.Size(135, 45)
        Me.Txt_1_cedi.TabIndex = 0
        Me.Txt_1_cedi.Text = "-"
        Me.Txt_1_cedi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label17.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label17.Location = New System.Drawing.Point(4, 369)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(170, 49)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "GHȻ 0.50"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_50_pass
        '
        Me.Txt_50_pass.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_50_pass.AutoSize = True
        Me.Txt_50_pass.BackColor = System.Drawing.Color.Transparent
        Me.Txt_50_pass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_50_pass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_50_pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_50_pass.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_50_pass.Location = New System.Drawing.Point(285, 369)
        Me.Txt_50_pass.Name = "Txt_50_pass"
        Me.Txt_50_pass.Size = New System.Drawing.Size(135, 49)
        Me.Txt_50_pass.TabIndex = 0
        Me.Txt_50_pass.Text = "-"
        Me.Txt_50_pass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label19.Location = New System.Drawing.Point(4, 419)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(170, 45)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "GHȻ 0.20"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_20_pass
        '
        Me.Txt_20_pass.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_20_pass.AutoSize = True
        Me.Txt_20_pass.BackColor = System.Drawing.Color.Transparent
        Me.Txt_20_pass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_20_pass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_20_pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_20_pass.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_20_pass.Location = New System.Drawing.Point(285, 419)
        Me.Txt_20_pass.Name = "Txt_20_pass"
        Me.Txt_20_pass.Size = New System.Drawing.Size(135, 45)
        Me.Txt_20_pass.TabIndex = 0
        Me.Txt_20_pass.Text = "-"
        Me.Txt_20_pass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label21.Location = New System.Drawing.Point(4, 465)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(170, 50)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "GHȻ 0.10"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Txt_10_pass
        '
        Me.Txt_10_pass.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Txt_10_pass.AutoSize = True
        Me.Txt_10_pass.BackColor = System.Drawing.Color.Transparent
        Me.Txt_10_pass.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Txt_10_pass.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Txt_10_pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Txt_10_pass.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Txt_10_pass.Location = New System.Drawing.Point(285, 465)
        Me.Txt_10_pass.Name = "Txt_10_pass"
        Me.Txt_10_pass.Size = New System.Drawing.Size(135, 50)
        Me.Txt_10_pass.TabIndex = 0
        Me.Txt_10_pass.Text = "-"
        Me.Txt_10_pass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Input_Txt_200_cedis
        '
        Me.Input_Txt_200_cedis.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_200_cedis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_200_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_200_cedis.Location = New System.Drawing.Point(181, 4)
        Me.Input_Txt_200_cedis.Name = "Input_Txt_200_cedis"
        Me.Input_Txt_200_cedis.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_200_cedis.TabIndex = 0
        Me.Input_Txt_200_cedis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Input_Txt_100_cedis
        '
        Me.Input_Txt_100_cedis.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_100_cedis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_100_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_100_cedis.Location = New System.Drawing.Point(181, 50)
        Me.Input_Txt_100_cedis.Name = "Input_Txt_100_cedis"
        Me.Input_Txt_100_cedis.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_100_cedis.TabIndex = 1
        Me.Input_Txt_100_cedis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Input_Txt_50_cedis
        '
        Me.Input_Txt_50_cedis.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_50_cedis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_50_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_50_cedis.Location = New System.Drawing.Point(181, 96)
        Me.Input_Txt_50_cedis.Name = "Input_Txt_50_cedis"
        Me.Input_Txt_50_cedis.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_50_cedis.TabIndex = 2
        Me.Input_Txt_50_cedis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Input_Txt_20_cedis
        '
        Me.Input_Txt_20_cedis.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_20_cedis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_20_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_20_cedis.Location = New System.Drawing.Point(181, 142)
        Me.Input_Txt_20_cedis.Name = "Input_Txt_20_cedis"
        Me.Input_Txt_20_cedis.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_20_cedis.TabIndex = 3
        Me.Input_Txt_20_cedis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Input_Txt_10_cedis
        '
        Me.Input_Txt_10_cedis.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_10_cedis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_10_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_10_cedis.Location = New System.Drawing.Point(181, 188)
        Me.Input_Txt_10_cedis.Name = "Input_Txt_10_cedis"
        Me.Input_Txt_10_cedis.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_10_cedis.TabIndex = 4
        Me.Input_Txt_10_cedis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Input_Txt_5_cedis
        '
        Me.Input_Txt_5_cedis.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_5_cedis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_5_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_5_cedis.Location = New System.Drawing.Point(181, 234)
        Me.Input_Txt_5_cedis.Name = "Input_Txt_5_cedis"
        Me.Input_Txt_5_cedis.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_5_cedis.TabIndex = 5
        Me.Input_Txt_5_cedis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Input_Txt_2_cedis
        '
        Me.Input_Txt_2_cedis.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_2_cedis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_2_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_2_cedis.Location = New System.Drawing.Point(181, 280)
        Me.Input_Txt_2_cedis.Name = "Input_Txt_2_cedis"
        Me.Input_Txt_2_cedis.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_2_cedis.TabIndex = 6
        Me.Input_Txt_2_cedis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Input_Txt_1_cedis
        '
        Me.Input_Txt_1_cedis.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_1_cedis.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_1_cedis.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_1_cedis.Location = New System.Drawing.Point(181, 326)
        Me.Input_Txt_1_cedis.Name = "Input_Txt_1_cedis"
        Me.Input_Txt_1_cedis.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_1_cedis.TabIndex = 7
        Me.Input_Txt_1_cedis.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Input_Txt_50_pass
        '
        Me.Input_Txt_50_pass.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_50_pass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_50_pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_50_pass.Location = New System.Drawing.Point(181, 372)
        Me.Input_Txt_50_pass.Name = "Input_Txt_50_pass"
        Me.Input_Txt_50_pass.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_50_pass.TabIndex = 8
        Me.Input_Txt_50_pass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Input_Txt_20_pass
        '
        Me.Input_Txt_20_pass.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_20_pass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_20_pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_20_pass.Location = New System.Drawing.Point(181, 422)
        Me.Input_Txt_20_pass.Name = "Input_Txt_20_pass"
        Me.Input_Txt_20_pass.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_20_pass.TabIndex = 9
        Me.Input_Txt_20_pass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Input_Txt_10_pass
        '
        Me.Input_Txt_10_pass.BackColor = System.Drawing.SystemColors.Control
        Me.Input_Txt_10_pass.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Input_Txt_10_pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!)
        Me.Input_Txt_10_pass.Location = New System.Drawing.Point(181, 468)
        Me.Input_Txt_10_pass.Name = "Input_Txt_10_pass"
        Me.Input_Txt_10_pass.Size = New System.Drawing.Size(97, 35)
        Me.Input_Txt_10_pass.TabIndex = 10
        Me.Input_Txt_10_pass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TopTitlebarPanel1
        '
        Me.TopTitlebarPanel1.BackColor = System.Drawing.Color.Teal
        Me.TopTitlebarPanel1.Controls.Add(Me.BTN_Setting)
        Me.TopTitlebarPanel1.Controls.Add(Me.Label4)
        Me.TopTitlebarPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopTitlebarPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TopTitlebarPanel1.Name = "TopTitlebarPanel1"
        Me.TopTitlebarPanel1.Size = New System.Drawing.Size(424, 59)
        Me.TopTitlebarPanel1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("Impact", 35.0!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.Control
        Me.Label4.Location = New System.Drawing.Point(12, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(386, 53)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Money Calculator"
        '
        'BTN_Setting
        '
        Me.BTN_Setting.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTN_Setting.BackColor = System.Drawing.Color.Transparent
        Me.BTN_Setting.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTN_Setting.Image = My.Resources.Resources.icons8_settings_1
        Me.BTN_Setting.Location = New System.Drawing.Point(382, 12)
        Me.BTN_Setting.Name = "BTN_Setting"
        Me.BTN_Setting.Size = New System.Drawing.Size(42, 41)
        Me.BTN_Setting.TabIndex = 1
        Me.BTN_Setting.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(424, 701)
        Me.Controls.Add(Me.MainPagePanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Opacity = 0.9R
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NorsaTra © 2020"
        Me.MainPagePanel.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TopTitlebarPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainPagePanel As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Txt_200_cedis As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Txt_100_cedis As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Txt_50_cedis As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Txt_20_cedis As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Txt_10_cedis As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Txt_5_cedis As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Txt_2_cedis As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Txt_1_cedi As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Txt_50_pass As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Txt_20_pass As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Txt_10_pass As Label
    Friend WithEvents Input_Txt_200_cedis As TextBox
    Friend WithEvents Input_Txt_100_cedis As TextBox
    Friend WithEvents Input_Txt_50_cedis As TextBox
    Friend WithEvents Input_Txt_20_cedis As TextBox
    Friend WithEvents Input_Txt_10_cedis As TextBox
    Friend WithEvents Input_Txt_5_cedis As TextBox
    Friend WithEvents Input_Txt_2_cedis As TextBox
    Friend WithEvents Input_Txt_1_cedis As TextBox
    Friend WithEvents Input_Txt_50_pass As TextBox
    Friend WithEvents Input_Txt_20_pass As TextBox
    Friend WithEvents Input_Txt_10_pass As TextBox
    Friend WithEvents TopTitlebarPanel1 As Panel
    Friend WithEvents Lbl_Total As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents Lbl_TotalInWords As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Lbl_Reset As Label
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Txt_FinalAmt As TextBox
    Friend WithEvents Txt_InitialAmt As TextBox
    Friend WithEvents CBox_FinalCurrency As ComboBox
    Friend WithEvents CBox_InitialCurrency As ComboBox
    Friend WithEvents Txt_Comment As Label
    Friend WithEvents BTN_Setting As Button
End Class
