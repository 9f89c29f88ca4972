Namespace VectorCalculator
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.cmdABExchange = New System.Windows.Forms.Button()
        Me.optPlus = New System.Windows.Forms.RadioButton()
        Me.optMinus = New System.Windows.Forms.RadioButton()
        Me.fraA = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cmdAPaste = New System.Windows.Forms.Button()
        Me.cmdACopy = New System.Windows.Forms.Button()
        Me.lblA = New System.Windows.Forms.Label()
        Me.txtAz = New System.Windows.Forms.TextBox()
        Me.txtAy = New System.Windows.Forms.TextBox()
        Me.txtAx = New System.Windows.Forms.TextBox()
        Me.fraB = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmdBPaste = New System.Windows.Forms.Button()
        Me.cmdBCopy = New System.Windows.Forms.Button()
        Me.lblB = New System.Windows.Forms.Label()
        Me.txtBz = New System.Windows.Forms.TextBox()
        Me.txtBy = New System.Windows.Forms.TextBox()
        Me.txtBx = New System.Windows.Forms.TextBox()
        Me.fraC = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtCl = New System.Windows.Forms.TextBox()
        Me.cmdCCopy = New System.Windows.Forms.Button()
        Me.lblC = New System.Windows.Forms.Label()
        Me.txtCz = New System.Windows.Forms.TextBox()
        Me.txtCy = New System.Windows.Forms.TextBox()
        Me.txtCx = New System.Windows.Forms.TextBox()
        Me.fraD = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmdDCopy = New System.Windows.Forms.Button()
        Me.lblD = New System.Windows.Forms.Label()
        Me.txtDz = New System.Windows.Forms.TextBox()
        Me.txtDy = New System.Windows.Forms.TextBox()
        Me.txtDx = New System.Windows.Forms.TextBox()
        Me.cmdEqual = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.fraA.SuspendLayout()
        Me.fraB.SuspendLayout()
        Me.fraC.SuspendLayout()
        Me.fraD.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdABExchange
        '
        Me.cmdABExchange.Location = New System.Drawing.Point(141, 116)
        Me.cmdABExchange.Name = "cmdABExchange"
        Me.cmdABExchange.Size = New System.Drawing.Size(40, 32)
        Me.cmdABExchange.TabIndex = 12
        Me.cmdABExchange.Text = "<->"
        Me.cmdABExchange.UseVisualStyleBackColor = True
        '
        'optPlus
        '
        Me.optPlus.Appearance = System.Windows.Forms.Appearance.Button
        Me.optPlus.AutoSize = True
        Me.optPlus.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optPlus.Location = New System.Drawing.Point(143, 43)
        Me.optPlus.Name = "optPlus"
        Me.optPlus.Size = New System.Drawing.Size(34, 26)
        Me.optPlus.TabIndex = 10
        Me.optPlus.Text = "＋"
        Me.optPlus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optPlus.UseVisualStyleBackColor = True
        '
        'optMinus
        '
        Me.optMinus.Appearance = System.Windows.Forms.Appearance.Button
        Me.optMinus.AutoSize = True
        Me.optMinus.Checked = True
        Me.optMinus.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMinus.Location = New System.Drawing.Point(143, 75)
        Me.optMinus.Name = "optMinus"
        Me.optMinus.Size = New System.Drawing.Size(34, 26)
        Me.optMinus.TabIndex = 11
        Me.optMinus.TabStop = True
        Me.optMinus.Text = "－"
        Me.optMinus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.optMinus.UseVisualStyleBackColor = True
        '
        'fraA
        '
        Me.fraA.Controls.Add(Me.Label10)
        Me.fraA.Controls.Add(Me.Label11)
        Me.fraA.Controls.Add(Me.Label12)
        Me.fraA.Controls.Add(Me.cmdAPaste)
        Me.fraA.Controls.Add(Me.cmdACopy)
        Me.fraA.Controls.Add(Me.lblA)
        Me.fraA.Controls.Add(Me.txtAz)
        Me.fraA.Controls.Add(Me.txtAy)
        Me.fraA.Controls.Add(Me.txtAx)
        Me.fraA.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraA.Location = New System.Drawing.Point(12, 12)
        Me.fraA.Name = "fraA"
        Me.fraA.Size = New System.Drawing.Size(123, 147)
        Me.fraA.TabIndex = 0
        Me.fraA.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(15, 16)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "z"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(16, 16)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "y"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 16)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "x"
        '
        'cmdAPaste
        '
        Me.cmdAPaste.Location = New System.Drawing.Point(75, 106)
        Me.cmdAPaste.Name = "cmdAPaste"
        Me.cmdAPaste.Size = New System.Drawing.Size(40, 32)
        Me.cmdAPaste.TabIndex = 9
        Me.cmdAPaste.Text = "P"
        Me.cmdAPaste.UseVisualStyleBackColor = True
        '
        'cmdACopy
        '
        Me.cmdACopy.Location = New System.Drawing.Point(28, 106)
        Me.cmdACopy.Name = "cmdACopy"
        Me.cmdACopy.Size = New System.Drawing.Size(40, 32)
        Me.cmdACopy.TabIndex = 8
        Me.cmdACopy.Text = "C"
        Me.cmdACopy.UseVisualStyleBackColor = True
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblA.Location = New System.Drawing.Point(54, 0)
        Me.lblA.Name = "lblA"
        Me.lblA.Size = New System.Drawing.Size(18, 16)
        Me.lblA.TabIndex = 1
        Me.lblA.Text = "A"
        '
        'txtAz
        '
        Me.txtAz.Location = New System.Drawing.Point(28, 77)
        Me.txtAz.Name = "txtAz"
        Me.txtAz.Size = New System.Drawing.Size(86, 23)
        Me.txtAz.TabIndex = 7
        Me.txtAz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAy
        '
        Me.txtAy.Location = New System.Drawing.Point(28, 48)
        Me.txtAy.Name = "txtAy"
        Me.txtAy.Size = New System.Drawing.Size(86, 23)
        Me.txtAy.TabIndex = 5
        Me.txtAy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtAx
        '
        Me.txtAx.Location = New System.Drawing.Point(28, 19)
        Me.txtAx.Name = "txtAx"
        Me.txtAx.Size = New System.Drawing.Size(86, 23)
        Me.txtAx.TabIndex = 3
        Me.txtAx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fraB
        '
        Me.fraB.Controls.Add(Me.Label7)
        Me.fraB.Controls.Add(Me.Label8)
        Me.fraB.Controls.Add(Me.Label9)
        Me.fraB.Controls.Add(Me.cmdBPaste)
        Me.fraB.Controls.Add(Me.cmdBCopy)
        Me.fraB.Controls.Add(Me.lblB)
        Me.fraB.Controls.Add(Me.txtBz)
        Me.fraB.Controls.Add(Me.txtBy)
        Me.fraB.Controls.Add(Me.txtBx)
        Me.fraB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraB.Location = New System.Drawing.Point(187, 12)
        Me.fraB.Name = "fraB"
        Me.fraB.Size = New System.Drawing.Size(123, 147)
        Me.fraB.TabIndex = 13
        Me.fraB.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 82)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 16)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "z"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 53)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "y"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 16)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "x"
        '
        'cmdBPaste
        '
        Me.cmdBPaste.Location = New System.Drawing.Point(75, 106)
        Me.cmdBPaste.Name = "cmdBPaste"
        Me.cmdBPaste.Size = New System.Drawing.Size(40, 32)
        Me.cmdBPaste.TabIndex = 22
        Me.cmdBPaste.Text = "P"
        Me.cmdBPaste.UseVisualStyleBackColor = True
        '
        'cmdBCopy
        '
        Me.cmdBCopy.Location = New System.Drawing.Point(28, 106)
        Me.cmdBCopy.Name = "cmdBCopy"
        Me.cmdBCopy.Size = New System.Drawing.Size(40, 32)
        Me.cmdBCopy.TabIndex = 21
        Me.cmdBCopy.Text = "C"
        Me.cmdBCopy.UseVisualStyleBackColor = True
        '
        'lblB
        '
        Me.lblB.AutoSize = True
        Me.lblB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB.Location = New System.Drawing.Point(54, 0)
        Me.lblB.Name = "lblB"
        Me.lblB.Size = New System.Drawing.Size(18, 16)
        Me.lblB.TabIndex = 14
        Me.lblB.Text = "B"
        '
        'txtBz
        '
        Me.txtBz.Location = New System.Drawing.Point(28, 77)
        Me.txtBz.Name = "txtBz"
        Me.txtBz.Size = New System.Drawing.Size(86, 23)
        Me.txtBz.TabIndex = 20
        Me.txtBz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBy
        '
        Me.txtBy.Location = New System.Drawing.Point(28, 48)
        Me.txtBy.Name = "txtBy"
        Me.txtBy.Size = New System.Drawing.Size(86, 23)
        Me.txtBy.TabIndex = 18
        Me.txtBy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBx
        '
        Me.txtBx.Location = New System.Drawing.Point(28, 19)
        Me.txtBx.Name = "txtBx"
        Me.txtBx.Size = New System.Drawing.Size(86, 23)
        Me.txtBx.TabIndex = 16
        Me.txtBx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fraC
        '
        Me.fraC.Controls.Add(Me.Label13)
        Me.fraC.Controls.Add(Me.Label4)
        Me.fraC.Controls.Add(Me.Label5)
        Me.fraC.Controls.Add(Me.Label6)
        Me.fraC.Controls.Add(Me.txtCl)
        Me.fraC.Controls.Add(Me.cmdCCopy)
        Me.fraC.Controls.Add(Me.lblC)
        Me.fraC.Controls.Add(Me.txtCz)
        Me.fraC.Controls.Add(Me.txtCy)
        Me.fraC.Controls.Add(Me.txtCx)
        Me.fraC.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraC.Location = New System.Drawing.Point(362, 12)
        Me.fraC.Name = "fraC"
        Me.fraC.Size = New System.Drawing.Size(123, 179)
        Me.fraC.TabIndex = 24
        Me.fraC.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 112)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 16)
        Me.Label13.TabIndex = 32
        Me.Label13.Text = "L"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(15, 16)
        Me.Label4.TabIndex = 30
        Me.Label4.Text = "z"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(7, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "y"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 16)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "x"
        '
        'txtCl
        '
        Me.txtCl.Location = New System.Drawing.Point(28, 109)
        Me.txtCl.Name = "txtCl"
        Me.txtCl.Size = New System.Drawing.Size(86, 23)
        Me.txtCl.TabIndex = 33
        Me.txtCl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdCCopy
        '
        Me.cmdCCopy.Location = New System.Drawing.Point(28, 138)
        Me.cmdCCopy.Name = "cmdCCopy"
        Me.cmdCCopy.Size = New System.Drawing.Size(86, 32)
        Me.cmdCCopy.TabIndex = 34
        Me.cmdCCopy.Text = "C"
        Me.cmdCCopy.UseVisualStyleBackColor = True
        '
        'lblC
        '
        Me.lblC.AutoSize = True
        Me.lblC.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblC.Location = New System.Drawing.Point(54, 0)
        Me.lblC.Name = "lblC"
        Me.lblC.Size = New System.Drawing.Size(19, 16)
        Me.lblC.TabIndex = 25
        Me.lblC.Text = "C"
        '
        'txtCz
        '
        Me.txtCz.Location = New System.Drawing.Point(28, 77)
        Me.txtCz.Name = "txtCz"
        Me.txtCz.Size = New System.Drawing.Size(86, 23)
        Me.txtCz.TabIndex = 31
        Me.txtCz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCy
        '
        Me.txtCy.Location = New System.Drawing.Point(28, 48)
        Me.txtCy.Name = "txtCy"
        Me.txtCy.Size = New System.Drawing.Size(86, 23)
        Me.txtCy.TabIndex = 29
        Me.txtCy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCx
        '
        Me.txtCx.Location = New System.Drawing.Point(28, 19)
        Me.txtCx.Name = "txtCx"
        Me.txtCx.Size = New System.Drawing.Size(86, 23)
        Me.txtCx.TabIndex = 27
        Me.txtCx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'fraD
        '
        Me.fraD.Controls.Add(Me.Label3)
        Me.fraD.Controls.Add(Me.Label2)
        Me.fraD.Controls.Add(Me.Label1)
        Me.fraD.Controls.Add(Me.cmdDCopy)
        Me.fraD.Controls.Add(Me.lblD)
        Me.fraD.Controls.Add(Me.txtDz)
        Me.fraD.Controls.Add(Me.txtDy)
        Me.fraD.Controls.Add(Me.txtDx)
        Me.fraD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.fraD.Location = New System.Drawing.Point(491, 12)
        Me.fraD.Name = "fraD"
        Me.fraD.Size = New System.Drawing.Size(123, 147)
        Me.fraD.TabIndex = 35
        Me.fraD.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 16)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "z"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 16)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "y"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 16)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "x"
        '
        'cmdDCopy
        '
        Me.cmdDCopy.Location = New System.Drawing.Point(28, 107)
        Me.cmdDCopy.Name = "cmdDCopy"
        Me.cmdDCopy.Size = New System.Drawing.Size(86, 32)
        Me.cmdDCopy.TabIndex = 43
        Me.cmdDCopy.Text = "C"
        Me.cmdDCopy.UseVisualStyleBackColor = True
        '
        'lblD
        '
        Me.lblD.AutoSize = True
        Me.lblD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD.Location = New System.Drawing.Point(24, 0)
        Me.lblD.Name = "lblD"
        Me.lblD.Size = New System.Drawing.Size(80, 16)
        Me.lblD.TabIndex = 36
        Me.lblD.Text = "Cの標準化"
        '
        'txtDz
        '
        Me.txtDz.Location = New System.Drawing.Point(28, 78)
        Me.txtDz.Name = "txtDz"
        Me.txtDz.Size = New System.Drawing.Size(86, 23)
        Me.txtDz.TabIndex = 42
        Me.txtDz.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDy
        '
        Me.txtDy.Location = New System.Drawing.Point(28, 48)
        Me.txtDy.Name = "txtDy"
        Me.txtDy.Size = New System.Drawing.Size(86, 23)
        Me.txtDy.TabIndex = 40
        Me.txtDy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDx
        '
        Me.txtDx.Location = New System.Drawing.Point(28, 19)
        Me.txtDx.Name = "txtDx"
        Me.txtDx.Size = New System.Drawing.Size(86, 23)
        Me.txtDx.TabIndex = 38
        Me.txtDx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmdEqual
        '
        Me.cmdEqual.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdEqual.Location = New System.Drawing.Point(316, 82)
        Me.cmdEqual.Name = "cmdEqual"
        Me.cmdEqual.Size = New System.Drawing.Size(40, 32)
        Me.cmdEqual.TabIndex = 23
        Me.cmdEqual.Text = "＝"
        Me.cmdEqual.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Button20)
        Me.GroupBox1.Controls.Add(Me.Button19)
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button15)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button10)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button12)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 197)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(467, 124)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "メモリ"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(428, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 16)
        Me.Label23.TabIndex = 72
        Me.Label23.Text = "10"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(385, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 69
        Me.Label22.Text = "9"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(339, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 66
        Me.Label21.Text = "8"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(293, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 63
        Me.Label20.Text = "7"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(247, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 16)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "6"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(201, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 16)
        Me.Label18.TabIndex = 57
        Me.Label18.Text = "5"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(155, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 16)
        Me.Label17.TabIndex = 54
        Me.Label17.Text = "4"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(109, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 16)
        Me.Label16.TabIndex = 51
        Me.Label16.Text = "3"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(63, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 16)
        Me.Label15.TabIndex = 48
        Me.Label15.Text = "2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(17, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(16, 16)
        Me.Label14.TabIndex = 45
        Me.Label14.Text = "1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button20.Location = New System.Drawing.Point(420, 81)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(40, 32)
        Me.Button20.TabIndex = 74
        Me.Button20.Text = "P"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button19.Location = New System.Drawing.Point(374, 81)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(40, 32)
        Me.Button19.TabIndex = 71
        Me.Button19.Text = "P"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button18.Location = New System.Drawing.Point(328, 81)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(40, 32)
        Me.Button18.TabIndex = 68
        Me.Button18.Text = "P"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button17.Location = New System.Drawing.Point(282, 81)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(40, 32)
        Me.Button17.TabIndex = 65
        Me.Button17.Text = "P"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button16.Location = New System.Drawing.Point(236, 81)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(40, 32)
        Me.Button16.TabIndex = 62
        Me.Button16.Text = "P"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.Location = New System.Drawing.Point(190, 81)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(40, 32)
        Me.Button15.TabIndex = 59
        Me.Button15.Text = "P"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.Location = New System.Drawing.Point(144, 81)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(40, 32)
        Me.Button14.TabIndex = 56
        Me.Button14.Text = "P"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.Location = New System.Drawing.Point(98, 81)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 32)
        Me.Button13.TabIndex = 53
        Me.Button13.Text = "P"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button10.Location = New System.Drawing.Point(420, 43)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 32)
        Me.Button10.TabIndex = 73
        Me.Button10.Text = "C"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(374, 43)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 32)
        Me.Button9.TabIndex = 70
        Me.Button9.Text = "C"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.Location = New System.Drawing.Point(328, 43)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 32)
        Me.Button8.TabIndex = 67
        Me.Button8.Text = "C"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.Location = New System.Drawing.Point(282, 43)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 32)
        Me.Button7.TabIndex = 64
        Me.Button7.Text = "C"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(236, 43)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 32)
        Me.Button6.TabIndex = 61
        Me.Button6.Text = "C"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button5.Location = New System.Drawing.Point(190, 43)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 32)
        Me.Button5.TabIndex = 58
        Me.Button5.Text = "C"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.Location = New System.Drawing.Point(144, 43)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 32)
        Me.Button4.TabIndex = 55
        Me.Button4.Text = "C"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(98, 43)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 32)
        Me.Button3.TabIndex = 52
        Me.Button3.Text = "C"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button12.Location = New System.Drawing.Point(52, 81)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 32)
        Me.Button12.TabIndex = 50
        Me.Button12.Text = "P"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(52, 43)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 32)
        Me.Button2.TabIndex = 49
        Me.Button2.Text = "C"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(6, 81)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 32)
        Me.Button11.TabIndex = 47
        Me.Button11.Text = "P"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(6, 43)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 32)
        Me.Button1.TabIndex = 46
        Me.Button1.Text = "C"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 329)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cmdEqual)
        Me.Controls.Add(Me.fraD)
        Me.Controls.Add(Me.fraC)
        Me.Controls.Add(Me.fraB)
        Me.Controls.Add(Me.fraA)
        Me.Controls.Add(Me.optMinus)
        Me.Controls.Add(Me.optPlus)
        Me.Controls.Add(Me.cmdABExchange)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "ベクトル計算機"
        Me.fraA.ResumeLayout(False)
        Me.fraA.PerformLayout()
        Me.fraB.ResumeLayout(False)
        Me.fraB.PerformLayout()
        Me.fraC.ResumeLayout(False)
        Me.fraC.PerformLayout()
        Me.fraD.ResumeLayout(False)
        Me.fraD.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cmdABExchange As System.Windows.Forms.Button
    Friend WithEvents optPlus As System.Windows.Forms.RadioButton
    Friend WithEvents optMinus As System.Windows.Forms.RadioButton
    Friend WithEvents fraA As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAPaste As System.Windows.Forms.Button
    Friend WithEvents cmdACopy As System.Windows.Forms.Button
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents txtAz As System.Windows.Forms.TextBox
    Friend WithEvents txtAy As System.Windows.Forms.TextBox
    Friend WithEvents txtAx As System.Windows.Forms.TextBox
    Friend WithEvents fraB As System.Windows.Forms.GroupBox
    Friend WithEvents cmdBPaste As System.Windows.Forms.Button
    Friend WithEvents cmdBCopy As System.Windows.Forms.Button
    Friend WithEvents lblB As System.Windows.Forms.Label
    Friend WithEvents txtBz As System.Windows.Forms.TextBox
    Friend WithEvents txtBy As System.Windows.Forms.TextBox
    Friend WithEvents txtBx As System.Windows.Forms.TextBox
    Friend WithEvents fraC As System.Windows.Forms.GroupBox
    Friend WithEvents cmdCCopy As System.Windows.Forms.Button
    Friend WithEvents lblC As System.Windows.Forms.Label
    Friend WithEvents txtCz As System.Windows.Forms.TextBox
    Friend WithEvents txtCy As System.Windows.Forms.TextBox
    Friend WithEvents txtCx As System.Windows.Forms.TextBox
    Friend WithEvents fraD As System.Windows.Forms.GroupBox
    Friend WithEvents cmdDCopy As System.Windows.Forms.Button
    Friend WithEvents lblD As System.Windows.Forms.Label
    Friend WithEvents txtDz As System.Windows.Forms.TextBox
    Friend WithEvents txtDy As System.Windows.Forms.TextBox
    Friend WithEvents txtDx As System.Windows.Forms.TextBox
    Friend WithEvents cmdEqual As System.Windows.Forms.Button
    Friend WithEvents txtCl As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
End Namespace
