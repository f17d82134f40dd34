<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class TplusT
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.lb1a = New System.Windows.Forms.Label
        Me.lb1a1 = New System.Windows.Forms.Label
        Me.lb1a2 = New System.Windows.Forms.Label
        Me.lb1a3 = New System.Windows.Forms.Label
        Me.lb2a = New System.Windows.Forms.Label
        Me.lb2a1 = New System.Windows.Forms.Label
        Me.lb2a2 = New System.Windows.Forms.Label
        Me.lb2a3 = New System.Windows.Forms.Label
        Me.lb3a = New System.Windows.Forms.Label
        Me.lb3a1 = New System.Windows.Forms.Label
        Me.lb3a2 = New System.Windows.Forms.Label
        Me.lb3a3 = New System.Windows.Forms.Label
        Me.lb4a = New System.Windows.Forms.Label
        Me.lb4a1 = New System.Windows.Forms.Label
        Me.lb4a2 = New System.Windows.Forms.Label
        Me.lb4a3 = New System.Windows.Forms.Label
        Me.lb5a = New System.Windows.Forms.Label
        Me.lb5a1 = New System.Windows.Forms.Label
        Me.lb5a2 = New System.Windows.Forms.Label
        Me.lb5a3 = New System.Windows.Forms.Label
        Me.lb6a = New System.Windows.Forms.Label
        Me.lb6a1 = New System.Windows.Forms.Label
        Me.lb6a2 = New System.Windows.Forms.Label
        Me.lb6a3 = New System.Windows.Forms.Label
        Me.lb7a = New System.Windows.Forms.Label
        Me.lb7a1 = New System.Windows.Forms.Label
        Me.lb7a2 = New System.Windows.Forms.Label
        Me.lb7a3 = New System.Windows.Forms.Label
        Me.lb8a = New System.Windows.Forms.Label
        Me.lb8a1 = New System.Windows.Forms.Label
        Me.lb8a2 = New System.Windows.Forms.Label
        Me.lb8a3 = New System.Windows.Forms.Label
        Me.lb9a = New System.Windows.Forms.Label
        Me.lb9a1 = New System.Windows.Forms.Label
        Me.lb9a2 = New System.Windows.Forms.Label
        Me.lb9a3 = New System.Windows.Forms.Label
        Me.lb10a = New System.Windows.Forms.Label
        Me.lb10a1 = New System.Windows.Forms.Label
        Me.lb10a2 = New System.Windows.Forms.Label
        Me.lb10a3 = New System.Windows.Forms.Label
        Me.lb1 = New System.Windows.Forms.Label
        Me.lb2 = New System.Windows.Forms.Label
        Me.lb3 = New System.Windows.Forms.Label
        Me.lb4 = New System.Windows.Forms.Label
        Me.lb5 = New System.Windows.Forms.Label
        Me.lb6 = New System.Windows.Forms.Label
        Me.lb7 = New System.Windows.Forms.Label
        Me.lb8 = New System.Windows.Forms.Label
        Me.lb9 = New System.Windows.Forms.Label
        Me.lb10 = New System.Windows.Forms.Label
        Me.lb11 = New System.Windows.Forms.Label
        Me.lb12 = New System.Windows.Forms.Label
        Me.lb13 = New System.Windows.Forms.Label
        Me.lb14 = New System.Windows.Forms.Label
        Me.lb15 = New System.Windows.Forms.Label
        Me.lb16 = New System.Windows.Forms.Label
        Me.goed1 = New System.Windows.Forms.PictureBox
        Me.goed2 = New System.Windows.Forms.PictureBox
        Me.goed3 = New System.Windows.Forms.PictureBox
        Me.goed3c = New System.Windows.Forms.PictureBox
        Me.fout1 = New System.Windows.Forms.PictureBox
        Me.tien1 = New System.Windows.Forms.Label
        Me.tien2 = New System.Windows.Forms.Label
        Me.een1 = New System.Windows.Forms.Label
        Me.somtien1 = New System.Windows.Forms.Label
        Me.someen1 = New System.Windows.Forms.Label
        Me.goed1a = New System.Windows.Forms.PictureBox
        Me.goed2a = New System.Windows.Forms.PictureBox
        Me.goed3a = New System.Windows.Forms.PictureBox
        Me.fout1a = New System.Windows.Forms.PictureBox
        Me.E2 = New System.Windows.Forms.Label
        Me.T3 = New System.Windows.Forms.Label
        Me.T4 = New System.Windows.Forms.Label
        Me.somT2 = New System.Windows.Forms.Label
        Me.somE1 = New System.Windows.Forms.Label
        Me.somT3 = New System.Windows.Forms.Label
        Me.goed1b = New System.Windows.Forms.PictureBox
        Me.goed2b = New System.Windows.Forms.PictureBox
        Me.fout1b = New System.Windows.Forms.PictureBox
        Me.tien = New System.Windows.Forms.Label
        Me.een = New System.Windows.Forms.Label
        Me.goed1c = New System.Windows.Forms.PictureBox
        Me.goed2c = New System.Windows.Forms.PictureBox
        Me.fout1c = New System.Windows.Forms.PictureBox
        Me.Klik1 = New System.Windows.Forms.Label
        Me.Klik2 = New System.Windows.Forms.Label
        Me.Klik7 = New System.Windows.Forms.Label
        Me.Klik8 = New System.Windows.Forms.Label
        Me.Klik9 = New System.Windows.Forms.Label
        Me.raad1 = New System.Windows.Forms.Label
        Me.raad2 = New System.Windows.Forms.Label
        Me.raad3 = New System.Windows.Forms.Label
        Me.goedx = New System.Windows.Forms.PictureBox
        Me.foutx = New System.Windows.Forms.PictureBox
        Me.lbTel1 = New System.Windows.Forms.Label
        Me.lbTel2 = New System.Windows.Forms.Label
        Me.lbTel3 = New System.Windows.Forms.Label
        Me.lbTel4 = New System.Windows.Forms.Label
        Me.lbTel5 = New System.Windows.Forms.Label
        Me.lbTel6 = New System.Windows.Forms.Label
        Me.lbTel7 = New System.Windows.Forms.Label
        Me.Timer100 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3000 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lb1a
        '
        Me.lb1a.BackColor = System.Drawing.Color.LightYellow
        Me.lb1a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a.ForeColor = System.Drawing.Color.Blue
        Me.lb1a.Location = New System.Drawing.Point(10, 10)
        Me.lb1a.Name = "lb1a"
        Me.lb1a.Size = New System.Drawing.Size(200, 45)
        Me.lb1a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1a1
        '
        Me.lb1a1.BackColor = System.Drawing.Color.Honeydew
        Me.lb1a1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a1.Location = New System.Drawing.Point(215, 10)
        Me.lb1a1.Name = "lb1a1"
        Me.lb1a1.Size = New System.Drawing.Size(45, 45)
        Me.lb1a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a1.Visible = False
        '
        'lb1a2
        '
        Me.lb1a2.BackColor = System.Drawing.Color.Honeydew
        Me.lb1a2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a2.Location = New System.Drawing.Point(265, 10)
        Me.lb1a2.Name = "lb1a2"
        Me.lb1a2.Size = New System.Drawing.Size(45, 45)
        Me.lb1a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a2.Visible = False
        '
        'lb1a3
        '
        Me.lb1a3.BackColor = System.Drawing.Color.Honeydew
        Me.lb1a3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1a3.Location = New System.Drawing.Point(315, 10)
        Me.lb1a3.Name = "lb1a3"
        Me.lb1a3.Size = New System.Drawing.Size(45, 45)
        Me.lb1a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb1a3.Visible = False
        '
        'lb2a
        '
        Me.lb2a.BackColor = System.Drawing.Color.LightYellow
        Me.lb2a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a.ForeColor = System.Drawing.Color.Blue
        Me.lb2a.Location = New System.Drawing.Point(10, 60)
        Me.lb2a.Name = "lb2a"
        Me.lb2a.Size = New System.Drawing.Size(200, 45)
        Me.lb2a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2a1
        '
        Me.lb2a1.BackColor = System.Drawing.Color.Honeydew
        Me.lb2a1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a1.Location = New System.Drawing.Point(215, 60)
        Me.lb2a1.Name = "lb2a1"
        Me.lb2a1.Size = New System.Drawing.Size(45, 45)
        Me.lb2a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a1.Visible = False
        '
        'lb2a2
        '
        Me.lb2a2.BackColor = System.Drawing.Color.Honeydew
        Me.lb2a2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a2.Location = New System.Drawing.Point(265, 60)
        Me.lb2a2.Name = "lb2a2"
        Me.lb2a2.Size = New System.Drawing.Size(45, 45)
        Me.lb2a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a2.Visible = False
        '
        'lb2a3
        '
        Me.lb2a3.BackColor = System.Drawing.Color.Honeydew
        Me.lb2a3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2a3.Location = New System.Drawing.Point(315, 60)
        Me.lb2a3.Name = "lb2a3"
        Me.lb2a3.Size = New System.Drawing.Size(45, 45)
        Me.lb2a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb2a3.Visible = False
        '
        'lb3a
        '
        Me.lb3a.BackColor = System.Drawing.Color.LightYellow
        Me.lb3a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a.ForeColor = System.Drawing.Color.Blue
        Me.lb3a.Location = New System.Drawing.Point(10, 110)
        Me.lb3a.Name = "lb3a"
        Me.lb3a.Size = New System.Drawing.Size(200, 45)
        Me.lb3a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3a1
        '
        Me.lb3a1.BackColor = System.Drawing.Color.Honeydew
        Me.lb3a1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a1.Location = New System.Drawing.Point(215, 110)
        Me.lb3a1.Name = "lb3a1"
        Me.lb3a1.Size = New System.Drawing.Size(45, 45)
        Me.lb3a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a1.Visible = False
        '
        'lb3a2
        '
        Me.lb3a2.BackColor = System.Drawing.Color.Honeydew
        Me.lb3a2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a2.Location = New System.Drawing.Point(265, 110)
        Me.lb3a2.Name = "lb3a2"
        Me.lb3a2.Size = New System.Drawing.Size(45, 45)
        Me.lb3a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a2.Visible = False
        '
        'lb3a3
        '
        Me.lb3a3.BackColor = System.Drawing.Color.Honeydew
        Me.lb3a3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3a3.Location = New System.Drawing.Point(315, 110)
        Me.lb3a3.Name = "lb3a3"
        Me.lb3a3.Size = New System.Drawing.Size(45, 45)
        Me.lb3a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb3a3.Visible = False
        '
        'lb4a
        '
        Me.lb4a.BackColor = System.Drawing.Color.LightYellow
        Me.lb4a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a.ForeColor = System.Drawing.Color.Blue
        Me.lb4a.Location = New System.Drawing.Point(10, 160)
        Me.lb4a.Name = "lb4a"
        Me.lb4a.Size = New System.Drawing.Size(200, 45)
        Me.lb4a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4a1
        '
        Me.lb4a1.BackColor = System.Drawing.Color.Honeydew
        Me.lb4a1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a1.Location = New System.Drawing.Point(215, 160)
        Me.lb4a1.Name = "lb4a1"
        Me.lb4a1.Size = New System.Drawing.Size(45, 45)
        Me.lb4a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a1.Visible = False
        '
        'lb4a2
        '
        Me.lb4a2.BackColor = System.Drawing.Color.Honeydew
        Me.lb4a2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a2.Location = New System.Drawing.Point(265, 160)
        Me.lb4a2.Name = "lb4a2"
        Me.lb4a2.Size = New System.Drawing.Size(45, 45)
        Me.lb4a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a2.Visible = False
        '
        'lb4a3
        '
        Me.lb4a3.BackColor = System.Drawing.Color.Honeydew
        Me.lb4a3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4a3.Location = New System.Drawing.Point(315, 160)
        Me.lb4a3.Name = "lb4a3"
        Me.lb4a3.Size = New System.Drawing.Size(45, 45)
        Me.lb4a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb4a3.Visible = False
        '
        'lb5a
        '
        Me.lb5a.BackColor = System.Drawing.Color.LightYellow
        Me.lb5a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a.ForeColor = System.Drawing.Color.Blue
        Me.lb5a.Location = New System.Drawing.Point(10, 210)
        Me.lb5a.Name = "lb5a"
        Me.lb5a.Size = New System.Drawing.Size(200, 45)
        Me.lb5a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5a1
        '
        Me.lb5a1.BackColor = System.Drawing.Color.Honeydew
        Me.lb5a1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a1.Location = New System.Drawing.Point(215, 210)
        Me.lb5a1.Name = "lb5a1"
        Me.lb5a1.Size = New System.Drawing.Size(45, 45)
        Me.lb5a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a1.Visible = False
        '
        'lb5a2
        '
        Me.lb5a2.BackColor = System.Drawing.Color.Honeydew
        Me.lb5a2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a2.Location = New System.Drawing.Point(265, 210)
        Me.lb5a2.Name = "lb5a2"
        Me.lb5a2.Size = New System.Drawing.Size(45, 45)
        Me.lb5a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a2.Visible = False
        '
        'lb5a3
        '
        Me.lb5a3.BackColor = System.Drawing.Color.Honeydew
        Me.lb5a3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5a3.Location = New System.Drawing.Point(315, 210)
        Me.lb5a3.Name = "lb5a3"
        Me.lb5a3.Size = New System.Drawing.Size(45, 45)
        Me.lb5a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb5a3.Visible = False
        '
        'lb6a
        '
        Me.lb6a.BackColor = System.Drawing.Color.LightYellow
        Me.lb6a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a.ForeColor = System.Drawing.Color.Blue
        Me.lb6a.Location = New System.Drawing.Point(10, 260)
        Me.lb6a.Name = "lb6a"
        Me.lb6a.Size = New System.Drawing.Size(200, 45)
        Me.lb6a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6a1
        '
        Me.lb6a1.BackColor = System.Drawing.Color.Honeydew
        Me.lb6a1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a1.Location = New System.Drawing.Point(215, 260)
        Me.lb6a1.Name = "lb6a1"
        Me.lb6a1.Size = New System.Drawing.Size(45, 45)
        Me.lb6a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a1.Visible = False
        '
        'lb6a2
        '
        Me.lb6a2.BackColor = System.Drawing.Color.Honeydew
        Me.lb6a2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a2.Location = New System.Drawing.Point(265, 260)
        Me.lb6a2.Name = "lb6a2"
        Me.lb6a2.Size = New System.Drawing.Size(45, 45)
        Me.lb6a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a2.Visible = False
        '
        'lb6a3
        '
        Me.lb6a3.BackColor = System.Drawing.Color.Honeydew
        Me.lb6a3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6a3.Location = New System.Drawing.Point(315, 260)
        Me.lb6a3.Name = "lb6a3"
        Me.lb6a3.Size = New System.Drawing.Size(45, 45)
        Me.lb6a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb6a3.Visible = False
        '
        'lb7a
        '
        Me.lb7a.BackColor = System.Drawing.Color.LightYellow
        Me.lb7a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a.ForeColor = System.Drawing.Color.Blue
        Me.lb7a.Location = New System.Drawing.Point(10, 310)
        Me.lb7a.Name = "lb7a"
        Me.lb7a.Size = New System.Drawing.Size(200, 45)
        Me.lb7a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7a1
        '
        Me.lb7a1.BackColor = System.Drawing.Color.Honeydew
        Me.lb7a1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a1.Location = New System.Drawing.Point(215, 310)
        Me.lb7a1.Name = "lb7a1"
        Me.lb7a1.Size = New System.Drawing.Size(45, 45)
        Me.lb7a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a1.Visible = False
        '
        'lb7a2
        '
        Me.lb7a2.BackColor = System.Drawing.Color.Honeydew
        Me.lb7a2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a2.Location = New System.Drawing.Point(265, 310)
        Me.lb7a2.Name = "lb7a2"
        Me.lb7a2.Size = New System.Drawing.Size(45, 45)
        Me.lb7a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a2.Visible = False
        '
        'lb7a3
        '
        Me.lb7a3.BackColor = System.Drawing.Color.Honeydew
        Me.lb7a3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7a3.Location = New System.Drawing.Point(315, 310)
        Me.lb7a3.Name = "lb7a3"
        Me.lb7a3.Size = New System.Drawing.Size(45, 45)
        Me.lb7a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb7a3.Visible = False
        '
        'lb8a
        '
        Me.lb8a.BackColor = System.Drawing.Color.LightYellow
        Me.lb8a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a.ForeColor = System.Drawing.Color.Blue
        Me.lb8a.Location = New System.Drawing.Point(10, 360)
        Me.lb8a.Name = "lb8a"
        Me.lb8a.Size = New System.Drawing.Size(200, 45)
        Me.lb8a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8a1
        '
        Me.lb8a1.BackColor = System.Drawing.Color.Honeydew
        Me.lb8a1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a1.Location = New System.Drawing.Point(215, 360)
        Me.lb8a1.Name = "lb8a1"
        Me.lb8a1.Size = New System.Drawing.Size(45, 45)
        Me.lb8a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a1.Visible = False
        '
        'lb8a2
        '
        Me.lb8a2.BackColor = System.Drawing.Color.Honeydew
        Me.lb8a2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a2.Location = New System.Drawing.Point(265, 360)
        Me.lb8a2.Name = "lb8a2"
        Me.lb8a2.Size = New System.Drawing.Size(45, 45)
        Me.lb8a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a2.Visible = False
        '
        'lb8a3
        '
        Me.lb8a3.BackColor = System.Drawing.Color.Honeydew
        Me.lb8a3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8a3.Location = New System.Drawing.Point(315, 360)
        Me.lb8a3.Name = "lb8a3"
        Me.lb8a3.Size = New System.Drawing.Size(45, 45)
        Me.lb8a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb8a3.Visible = False
        '
        'lb9a
        '
        Me.lb9a.BackColor = System.Drawing.Color.LightYellow
        Me.lb9a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a.ForeColor = System.Drawing.Color.Blue
        Me.lb9a.Location = New System.Drawing.Point(10, 410)
        Me.lb9a.Name = "lb9a"
        Me.lb9a.Size = New System.Drawing.Size(200, 45)
        Me.lb9a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9a1
        '
        Me.lb9a1.BackColor = System.Drawing.Color.Honeydew
        Me.lb9a1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a1.Location = New System.Drawing.Point(215, 410)
        Me.lb9a1.Name = "lb9a1"
        Me.lb9a1.Size = New System.Drawing.Size(45, 45)
        Me.lb9a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a1.Visible = False
        '
        'lb9a2
        '
        Me.lb9a2.BackColor = System.Drawing.Color.Honeydew
        Me.lb9a2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a2.Location = New System.Drawing.Point(265, 410)
        Me.lb9a2.Name = "lb9a2"
        Me.lb9a2.Size = New System.Drawing.Size(45, 45)
        Me.lb9a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a2.Visible = False
        '
        'lb9a3
        '
        Me.lb9a3.BackColor = System.Drawing.Color.Honeydew
        Me.lb9a3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9a3.Location = New System.Drawing.Point(315, 410)
        Me.lb9a3.Name = "lb9a3"
        Me.lb9a3.Size = New System.Drawing.Size(45, 45)
        Me.lb9a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb9a3.Visible = False
        '
        'lb10a
        '
        Me.lb10a.BackColor = System.Drawing.Color.LightYellow
        Me.lb10a.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a.ForeColor = System.Drawing.Color.Blue
        Me.lb10a.Location = New System.Drawing.Point(10, 460)
        Me.lb10a.Name = "lb10a"
        Me.lb10a.Size = New System.Drawing.Size(200, 45)
        Me.lb10a.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10a1
        '
        Me.lb10a1.BackColor = System.Drawing.Color.Honeydew
        Me.lb10a1.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a1.Location = New System.Drawing.Point(215, 460)
        Me.lb10a1.Name = "lb10a1"
        Me.lb10a1.Size = New System.Drawing.Size(45, 45)
        Me.lb10a1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a1.Visible = False
        '
        'lb10a2
        '
        Me.lb10a2.BackColor = System.Drawing.Color.Honeydew
        Me.lb10a2.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a2.Location = New System.Drawing.Point(265, 460)
        Me.lb10a2.Name = "lb10a2"
        Me.lb10a2.Size = New System.Drawing.Size(45, 45)
        Me.lb10a2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a2.Visible = False
        '
        'lb10a3
        '
        Me.lb10a3.BackColor = System.Drawing.Color.Honeydew
        Me.lb10a3.Font = New System.Drawing.Font("Arial", 18!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10a3.Location = New System.Drawing.Point(315, 460)
        Me.lb10a3.Name = "lb10a3"
        Me.lb10a3.Size = New System.Drawing.Size(45, 45)
        Me.lb10a3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lb10a3.Visible = False
        '
        'lb1
        '
        Me.lb1.BackColor = System.Drawing.Color.LightCyan
        Me.lb1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb1.ForeColor = System.Drawing.Color.Red
        Me.lb1.Location = New System.Drawing.Point(400, 10)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(120, 50)
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.BackColor = System.Drawing.Color.LightCyan
        Me.lb2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb2.ForeColor = System.Drawing.Color.Red
        Me.lb2.Location = New System.Drawing.Point(530, 10)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(120, 50)
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.BackColor = System.Drawing.Color.LightCyan
        Me.lb3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb3.ForeColor = System.Drawing.Color.Red
        Me.lb3.Location = New System.Drawing.Point(660, 10)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(120, 50)
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.BackColor = System.Drawing.Color.LightCyan
        Me.lb4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb4.ForeColor = System.Drawing.Color.Red
        Me.lb4.Location = New System.Drawing.Point(790, 10)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(120, 50)
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        Me.lb5.BackColor = System.Drawing.Color.LightCyan
        Me.lb5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb5.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb5.ForeColor = System.Drawing.Color.Red
        Me.lb5.Location = New System.Drawing.Point(400, 70)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(120, 50)
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6
        '
        Me.lb6.BackColor = System.Drawing.Color.LightCyan
        Me.lb6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb6.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb6.ForeColor = System.Drawing.Color.Red
        Me.lb6.Location = New System.Drawing.Point(530, 70)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(120, 50)
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        Me.lb7.BackColor = System.Drawing.Color.LightCyan
        Me.lb7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb7.ForeColor = System.Drawing.Color.Red
        Me.lb7.Location = New System.Drawing.Point(660, 70)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(120, 50)
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        Me.lb8.BackColor = System.Drawing.Color.LightCyan
        Me.lb8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb8.ForeColor = System.Drawing.Color.Red
        Me.lb8.Location = New System.Drawing.Point(790, 70)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(120, 50)
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        Me.lb9.BackColor = System.Drawing.Color.LightCyan
        Me.lb9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb9.ForeColor = System.Drawing.Color.Red
        Me.lb9.Location = New System.Drawing.Point(400, 130)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(120, 50)
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        Me.lb10.BackColor = System.Drawing.Color.LightCyan
        Me.lb10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb10.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb10.ForeColor = System.Drawing.Color.Red
        Me.lb10.Location = New System.Drawing.Point(530, 130)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(120, 50)
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11
        '
        Me.lb11.BackColor = System.Drawing.Color.LightCyan
        Me.lb11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb11.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb11.ForeColor = System.Drawing.Color.Red
        Me.lb11.Location = New System.Drawing.Point(660, 130)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(120, 50)
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12
        '
        Me.lb12.BackColor = System.Drawing.Color.LightCyan
        Me.lb12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb12.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb12.ForeColor = System.Drawing.Color.Red
        Me.lb12.Location = New System.Drawing.Point(790, 130)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(120, 50)
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13
        '
        Me.lb13.BackColor = System.Drawing.Color.LightCyan
        Me.lb13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb13.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb13.ForeColor = System.Drawing.Color.Red
        Me.lb13.Location = New System.Drawing.Point(400, 190)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(120, 50)
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14
        '
        Me.lb14.BackColor = System.Drawing.Color.LightCyan
        Me.lb14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb14.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb14.ForeColor = System.Drawing.Color.Red
        Me.lb14.Location = New System.Drawing.Point(530, 190)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(120, 50)
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15
        '
        Me.lb15.BackColor = System.Drawing.Color.LightCyan
        Me.lb15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb15.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb15.ForeColor = System.Drawing.Color.Red
        Me.lb15.Location = New System.Drawing.Point(660, 190)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(120, 50)
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb16
        '
        Me.lb16.BackColor = System.Drawing.Color.LightCyan
        Me.lb16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lb16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lb16.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb16.ForeColor = System.Drawing.Color.Red
        Me.lb16.Location = New System.Drawing.Point(790, 190)
        Me.lb16.Name = "lb16"
        Me.lb16.Size = New System.Drawing.Size(120, 50)
        Me.lb16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed1
        '
        Me.goed1.BackColor = System.Drawing.Color.LimeGreen
        Me.goed1.Location = New System.Drawing.Point(400, 260)
        Me.goed1.Name = "goed1"
        Me.goed1.Size = New System.Drawing.Size(48, 48)
        Me.goed1.TabStop = False
        Me.goed1.Visible = False
        '
        'goed2
        '
        Me.goed2.BackColor = System.Drawing.Color.LimeGreen
        Me.goed2.Location = New System.Drawing.Point(460, 260)
        Me.goed2.Name = "goed2"
        Me.goed2.Size = New System.Drawing.Size(48, 48)
        Me.goed2.TabStop = False
        Me.goed2.Visible = False
        '
        'goed3
        '
        Me.goed3.BackColor = System.Drawing.Color.LimeGreen
        Me.goed3.Location = New System.Drawing.Point(520, 260)
        Me.goed3.Name = "goed3"
        Me.goed3.Size = New System.Drawing.Size(48, 48)
        Me.goed3.TabStop = False
        Me.goed3.Visible = False
        '
        'goed3c
        '
        Me.goed3c.BackColor = System.Drawing.Color.LimeGreen
        Me.goed3c.Location = New System.Drawing.Point(580, 260)
        Me.goed3c.Name = "goed3c"
        Me.goed3c.Size = New System.Drawing.Size(48, 48)
        Me.goed3c.TabStop = False
        Me.goed3c.Visible = False
        '
        'fout1
        '
        Me.fout1.BackColor = System.Drawing.Color.Red
        Me.fout1.Location = New System.Drawing.Point(640, 260)
        Me.fout1.Name = "fout1"
        Me.fout1.Size = New System.Drawing.Size(48, 48)
        Me.fout1.TabStop = False
        Me.fout1.Visible = False
        '
        'tien1
        '
        Me.tien1.BackColor = System.Drawing.Color.White
        Me.tien1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tien1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien1.Location = New System.Drawing.Point(400, 330)
        Me.tien1.Name = "tien1"
        Me.tien1.Size = New System.Drawing.Size(45, 45)
        Me.tien1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tien2
        '
        Me.tien2.BackColor = System.Drawing.Color.White
        Me.tien2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tien2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien2.Location = New System.Drawing.Point(450, 330)
        Me.tien2.Name = "tien2"
        Me.tien2.Size = New System.Drawing.Size(45, 45)
        Me.tien2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'een1
        '
        Me.een1.BackColor = System.Drawing.Color.White
        Me.een1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.een1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een1.Location = New System.Drawing.Point(500, 330)
        Me.een1.Name = "een1"
        Me.een1.Size = New System.Drawing.Size(45, 45)
        Me.een1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somtien1
        '
        Me.somtien1.BackColor = System.Drawing.Color.White
        Me.somtien1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.somtien1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somtien1.Location = New System.Drawing.Point(550, 330)
        Me.somtien1.Name = "somtien1"
        Me.somtien1.Size = New System.Drawing.Size(45, 45)
        Me.somtien1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'someen1
        '
        Me.someen1.BackColor = System.Drawing.Color.White
        Me.someen1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.someen1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.someen1.Location = New System.Drawing.Point(600, 330)
        Me.someen1.Name = "someen1"
        Me.someen1.Size = New System.Drawing.Size(45, 45)
        Me.someen1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed1a
        '
        Me.goed1a.BackColor = System.Drawing.Color.LimeGreen
        Me.goed1a.Location = New System.Drawing.Point(670, 335)
        Me.goed1a.Name = "goed1a"
        Me.goed1a.Size = New System.Drawing.Size(36, 36)
        Me.goed1a.TabStop = False
        Me.goed1a.Visible = False
        '
        'goed2a
        '
        Me.goed2a.BackColor = System.Drawing.Color.LimeGreen
        Me.goed2a.Location = New System.Drawing.Point(712, 335)
        Me.goed2a.Name = "goed2a"
        Me.goed2a.Size = New System.Drawing.Size(36, 36)
        Me.goed2a.TabStop = False
        Me.goed2a.Visible = False
        '
        'goed3a
        '
        Me.goed3a.BackColor = System.Drawing.Color.LimeGreen
        Me.goed3a.Location = New System.Drawing.Point(754, 335)
        Me.goed3a.Name = "goed3a"
        Me.goed3a.Size = New System.Drawing.Size(36, 36)
        Me.goed3a.TabStop = False
        Me.goed3a.Visible = False
        '
        'fout1a
        '
        Me.fout1a.BackColor = System.Drawing.Color.Red
        Me.fout1a.Location = New System.Drawing.Point(796, 335)
        Me.fout1a.Name = "fout1a"
        Me.fout1a.Size = New System.Drawing.Size(36, 36)
        Me.fout1a.TabStop = False
        Me.fout1a.Visible = False
        '
        'E2
        '
        Me.E2.BackColor = System.Drawing.Color.White
        Me.E2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.E2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E2.Location = New System.Drawing.Point(400, 390)
        Me.E2.Name = "E2"
        Me.E2.Size = New System.Drawing.Size(45, 45)
        Me.E2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T3
        '
        Me.T3.BackColor = System.Drawing.Color.White
        Me.T3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T3.Location = New System.Drawing.Point(450, 390)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(45, 45)
        Me.T3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T4
        '
        Me.T4.BackColor = System.Drawing.Color.White
        Me.T4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.T4.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T4.Location = New System.Drawing.Point(500, 390)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(45, 45)
        Me.T4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT2
        '
        Me.somT2.BackColor = System.Drawing.Color.White
        Me.somT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.somT2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT2.Location = New System.Drawing.Point(550, 390)
        Me.somT2.Name = "somT2"
        Me.somT2.Size = New System.Drawing.Size(45, 45)
        Me.somT2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somE1
        '
        Me.somE1.BackColor = System.Drawing.Color.White
        Me.somE1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.somE1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somE1.Location = New System.Drawing.Point(600, 390)
        Me.somE1.Name = "somE1"
        Me.somE1.Size = New System.Drawing.Size(45, 45)
        Me.somE1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'somT3
        '
        Me.somT3.BackColor = System.Drawing.Color.White
        Me.somT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.somT3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.somT3.Location = New System.Drawing.Point(650, 390)
        Me.somT3.Name = "somT3"
        Me.somT3.Size = New System.Drawing.Size(45, 45)
        Me.somT3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed1b
        '
        Me.goed1b.BackColor = System.Drawing.Color.LimeGreen
        Me.goed1b.Location = New System.Drawing.Point(720, 395)
        Me.goed1b.Name = "goed1b"
        Me.goed1b.Size = New System.Drawing.Size(36, 36)
        Me.goed1b.TabStop = False
        Me.goed1b.Visible = False
        '
        'goed2b
        '
        Me.goed2b.BackColor = System.Drawing.Color.LimeGreen
        Me.goed2b.Location = New System.Drawing.Point(762, 395)
        Me.goed2b.Name = "goed2b"
        Me.goed2b.Size = New System.Drawing.Size(36, 36)
        Me.goed2b.TabStop = False
        Me.goed2b.Visible = False
        '
        'fout1b
        '
        Me.fout1b.BackColor = System.Drawing.Color.Red
        Me.fout1b.Location = New System.Drawing.Point(804, 395)
        Me.fout1b.Name = "fout1b"
        Me.fout1b.Size = New System.Drawing.Size(36, 36)
        Me.fout1b.TabStop = False
        Me.fout1b.Visible = False
        '
        'tien
        '
        Me.tien.BackColor = System.Drawing.Color.White
        Me.tien.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tien.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tien.Location = New System.Drawing.Point(400, 450)
        Me.tien.Name = "tien"
        Me.tien.Size = New System.Drawing.Size(45, 45)
        Me.tien.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'een
        '
        Me.een.BackColor = System.Drawing.Color.White
        Me.een.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.een.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.een.Location = New System.Drawing.Point(450, 450)
        Me.een.Name = "een"
        Me.een.Size = New System.Drawing.Size(45, 45)
        Me.een.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'goed1c
        '
        Me.goed1c.BackColor = System.Drawing.Color.LimeGreen
        Me.goed1c.Location = New System.Drawing.Point(520, 455)
        Me.goed1c.Name = "goed1c"
        Me.goed1c.Size = New System.Drawing.Size(36, 36)
        Me.goed1c.TabStop = False
        Me.goed1c.Visible = False
        '
        'goed2c
        '
        Me.goed2c.BackColor = System.Drawing.Color.LimeGreen
        Me.goed2c.Location = New System.Drawing.Point(562, 455)
        Me.goed2c.Name = "goed2c"
        Me.goed2c.Size = New System.Drawing.Size(36, 36)
        Me.goed2c.TabStop = False
        Me.goed2c.Visible = False
        '
        'fout1c
        '
        Me.fout1c.BackColor = System.Drawing.Color.Red
        Me.fout1c.Location = New System.Drawing.Point(604, 455)
        Me.fout1c.Name = "fout1c"
        Me.fout1c.Size = New System.Drawing.Size(36, 36)
        Me.fout1c.TabStop = False
        Me.fout1c.Visible = False
        '
        'Klik1
        '
        Me.Klik1.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik1.ForeColor = System.Drawing.Color.White
        Me.Klik1.Location = New System.Drawing.Point(400, 520)
        Me.Klik1.Name = "Klik1"
        Me.Klik1.Size = New System.Drawing.Size(61, 44)
        Me.Klik1.Text = "1"
        Me.Klik1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik2
        '
        Me.Klik2.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik2.ForeColor = System.Drawing.Color.White
        Me.Klik2.Location = New System.Drawing.Point(470, 520)
        Me.Klik2.Name = "Klik2"
        Me.Klik2.Size = New System.Drawing.Size(61, 44)
        Me.Klik2.Text = "2"
        Me.Klik2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik7
        '
        Me.Klik7.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik7.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik7.ForeColor = System.Drawing.Color.White
        Me.Klik7.Location = New System.Drawing.Point(540, 520)
        Me.Klik7.Name = "Klik7"
        Me.Klik7.Size = New System.Drawing.Size(61, 44)
        Me.Klik7.Text = "7"
        Me.Klik7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik8
        '
        Me.Klik8.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik8.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik8.ForeColor = System.Drawing.Color.White
        Me.Klik8.Location = New System.Drawing.Point(610, 520)
        Me.Klik8.Name = "Klik8"
        Me.Klik8.Size = New System.Drawing.Size(61, 44)
        Me.Klik8.Text = "8"
        Me.Klik8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Klik9
        '
        Me.Klik9.BackColor = System.Drawing.SystemColors.HotTrack
        Me.Klik9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Klik9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Klik9.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Klik9.ForeColor = System.Drawing.Color.White
        Me.Klik9.Location = New System.Drawing.Point(680, 520)
        Me.Klik9.Name = "Klik9"
        Me.Klik9.Size = New System.Drawing.Size(61, 44)
        Me.Klik9.Text = "9"
        Me.Klik9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'raad1
        '
        Me.raad1.BackColor = System.Drawing.Color.MistyRose
        Me.raad1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad1.ForeColor = System.Drawing.Color.Blue
        Me.raad1.Location = New System.Drawing.Point(10, 580)
        Me.raad1.Name = "raad1"
        Me.raad1.Size = New System.Drawing.Size(980, 50)
        Me.raad1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad1.Visible = False
        '
        'raad2
        '
        Me.raad2.BackColor = System.Drawing.Color.MistyRose
        Me.raad2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad2.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad2.ForeColor = System.Drawing.Color.Purple
        Me.raad2.Location = New System.Drawing.Point(10, 580)
        Me.raad2.Name = "raad2"
        Me.raad2.Size = New System.Drawing.Size(980, 50)
        Me.raad2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad2.Visible = False
        '
        'raad3
        '
        Me.raad3.BackColor = System.Drawing.Color.MistyRose
        Me.raad3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.raad3.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.raad3.ForeColor = System.Drawing.Color.DarkMagenta
        Me.raad3.Location = New System.Drawing.Point(10, 580)
        Me.raad3.Name = "raad3"
        Me.raad3.Size = New System.Drawing.Size(980, 50)
        Me.raad3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.raad3.Visible = False
        '
        'goedx
        '
        Me.goedx.Location = New System.Drawing.Point(960, 645)
        Me.goedx.Name = "goedx"
        Me.goedx.Size = New System.Drawing.Size(10, 10)
        Me.goedx.TabStop = False
        Me.goedx.Visible = False
        '
        'foutx
        '
        Me.foutx.Location = New System.Drawing.Point(980, 645)
        Me.foutx.Name = "foutx"
        Me.foutx.Size = New System.Drawing.Size(10, 10)
        Me.foutx.TabStop = False
        Me.foutx.Visible = False
        '
        'lbTel1
        '
        Me.lbTel1.AutoSize = True
        Me.lbTel1.Location = New System.Drawing.Point(10, 645)
        Me.lbTel1.Name = "lbTel1"
        Me.lbTel1.Text = "11-"
        Me.lbTel1.Visible = False
        '
        'lbTel2
        '
        Me.lbTel2.AutoSize = True
        Me.lbTel2.Location = New System.Drawing.Point(40, 645)
        Me.lbTel2.Name = "lbTel2"
        Me.lbTel2.Text = "0"
        Me.lbTel2.Visible = False
        '
        'lbTel3
        '
        Me.lbTel3.AutoSize = True
        Me.lbTel3.Location = New System.Drawing.Point(70, 645)
        Me.lbTel3.Name = "lbTel3"
        Me.lbTel3.Text = "0"
        Me.lbTel3.Visible = False
        '
        'lbTel4
        '
        Me.lbTel4.AutoSize = True
        Me.lbTel4.Location = New System.Drawing.Point(100, 645)
        Me.lbTel4.Name = "lbTel4"
        Me.lbTel4.Text = "0"
        Me.lbTel4.Visible = False
        '
        'lbTel5
        '
        Me.lbTel5.AutoSize = True
        Me.lbTel5.Location = New System.Drawing.Point(130, 645)
        Me.lbTel5.Name = "lbTel5"
        Me.lbTel5.Text = "0"
        Me.lbTel5.Visible = False
        '
        'lbTel6
        '
        Me.lbTel6.AutoSize = True
        Me.lbTel6.Location = New System.Drawing.Point(160, 645)
        Me.lbTel6.Name = "lbTel6"
        Me.lbTel6.Text = "0"
        Me.lbTel6.Visible = False
        '
        'lbTel7
        '
        Me.lbTel7.AutoSize = True
        Me.lbTel7.Location = New System.Drawing.Point(190, 645)
        Me.lbTel7.Name = "lbTel7"
        Me.lbTel7.Text = "0"
        Me.lbTel7.Visible = False
        '
        'Timer100
        '
        Me.Timer100.Enabled = True
        '
        'Timer3000
        '
        Me.Timer3000.Enabled = True
        Me.Timer3000.Interval = 3000
        '
        'TplusT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 660)
        Me.Controls.Add(Me.lbTel7)
        Me.Controls.Add(Me.lbTel6)
        Me.Controls.Add(Me.lbTel5)
        Me.Controls.Add(Me.lbTel4)
        Me.Controls.Add(Me.lbTel3)
        Me.Controls.Add(Me.lbTel2)
        Me.Controls.Add(Me.lbTel1)
        Me.Controls.Add(Me.foutx)
        Me.Controls.Add(Me.goedx)
        Me.Controls.Add(Me.raad3)
        Me.Controls.Add(Me.raad2)
        Me.Controls.Add(Me.raad1)
        Me.Controls.Add(Me.Klik9)
        Me.Controls.Add(Me.Klik8)
        Me.Controls.Add(Me.Klik7)
        Me.Controls.Add(Me.Klik2)
        Me.Controls.Add(Me.Klik1)
        Me.Controls.Add(Me.fout1c)
        Me.Controls.Add(Me.goed2c)
        Me.Controls.Add(Me.goed1c)
        Me.Controls.Add(Me.een)
        Me.Controls.Add(Me.tien)
        Me.Controls.Add(Me.fout1b)
        Me.Controls.Add(Me.goed2b)
        Me.Controls.Add(Me.goed1b)
        Me.Controls.Add(Me.somT3)
        Me.Controls.Add(Me.somE1)
        Me.Controls.Add(Me.somT2)
        Me.Controls.Add(Me.T4)
        Me.Controls.Add(Me.T3)
        Me.Controls.Add(Me.E2)
        Me.Controls.Add(Me.fout1a)
        Me.Controls.Add(Me.goed3a)
        Me.Controls.Add(Me.goed2a)
        Me.Controls.Add(Me.goed1a)
        Me.Controls.Add(Me.someen1)
        Me.Controls.Add(Me.somtien1)
        Me.Controls.Add(Me.een1)
        Me.Controls.Add(Me.tien2)
        Me.Controls.Add(Me.tien1)
        Me.Controls.Add(Me.fout1)
        Me.Controls.Add(Me.goed3c)
        Me.Controls.Add(Me.goed3)
        Me.Controls.Add(Me.goed2)
        Me.Controls.Add(Me.goed1)
        Me.Controls.Add(Me.lb16)
        Me.Controls.Add(Me.lb15)
        Me.Controls.Add(Me.lb14)
        Me.Controls.Add(Me.lb13)
        Me.Controls.Add(Me.lb12)
        Me.Controls.Add(Me.lb11)
        Me.Controls.Add(Me.lb10)
        Me.Controls.Add(Me.lb9)
        Me.Controls.Add(Me.lb8)
        Me.Controls.Add(Me.lb7)
        Me.Controls.Add(Me.lb6)
        Me.Controls.Add(Me.lb5)
        Me.Controls.Add(Me.lb4)
        Me.Controls.Add(Me.lb3)
        Me.Controls.Add(Me.lb2)
        Me.Controls.Add(Me.lb1)
        Me.Controls.Add(Me.lb10a3)
        Me.Controls.Add(Me.lb10a2)
        Me.Controls.Add(Me.lb10a1)
        Me.Controls.Add(Me.lb10a)
        Me.Controls.Add(Me.lb9a3)
        Me.Controls.Add(Me.lb9a2)
        Me.Controls.Add(Me.lb9a1)
        Me.Controls.Add(Me.lb9a)
        Me.Controls.Add(Me.lb8a3)
        Me.Controls.Add(Me.lb8a2)
        Me.Controls.Add(Me.lb8a1)
        Me.Controls.Add(Me.lb8a)
        Me.Controls.Add(Me.lb7a3)
        Me.Controls.Add(Me.lb7a2)
        Me.Controls.Add(Me.lb7a1)
        Me.Controls.Add(Me.lb7a)
        Me.Controls.Add(Me.lb6a3)
        Me.Controls.Add(Me.lb6a2)
        Me.Controls.Add(Me.lb6a1)
        Me.Controls.Add(Me.lb6a)
        Me.Controls.Add(Me.lb5a3)
        Me.Controls.Add(Me.lb5a2)
        Me.Controls.Add(Me.lb5a1)
        Me.Controls.Add(Me.lb5a)
        Me.Controls.Add(Me.lb4a3)
        Me.Controls.Add(Me.lb4a2)
        Me.Controls.Add(Me.lb4a1)
        Me.Controls.Add(Me.lb4a)
        Me.Controls.Add(Me.lb3a3)
        Me.Controls.Add(Me.lb3a2)
        Me.Controls.Add(Me.lb3a1)
        Me.Controls.Add(Me.lb3a)
        Me.Controls.Add(Me.lb2a3)
        Me.Controls.Add(Me.lb2a2)
        Me.Controls.Add(Me.lb2a1)
        Me.Controls.Add(Me.lb2a)
        Me.Controls.Add(Me.lb1a3)
        Me.Controls.Add(Me.lb1a2)
        Me.Controls.Add(Me.lb1a1)
        Me.Controls.Add(Me.lb1a)
        Me.Name = "TplusT"
        Me.Text = "T + T  --  TE + T  --  T + TE"
        CType(Me.goed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed3a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1a, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1b, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed1c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goed2c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fout1c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.goedx, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.foutx, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lb1a As System.Windows.Forms.Label
    Friend WithEvents lb1a1 As System.Windows.Forms.Label
    Friend WithEvents lb1a2 As System.Windows.Forms.Label
    Friend WithEvents lb1a3 As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    Friend WithEvents lb2a1 As System.Windows.Forms.Label
    Friend WithEvents lb2a2 As System.Windows.Forms.Label
    Friend WithEvents lb2a3 As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb3a1 As System.Windows.Forms.Label
    Friend WithEvents lb3a2 As System.Windows.Forms.Label
    Friend WithEvents lb3a3 As System.Windows.Forms.Label
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents lb4a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a2 As System.Windows.Forms.Label
    Friend WithEvents lb4a3 As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents lb5a1 As System.Windows.Forms.Label
    Friend WithEvents lb5a2 As System.Windows.Forms.Label
    Friend WithEvents lb5a3 As System.Windows.Forms.Label
    Friend WithEvents lb6a As System.Windows.Forms.Label
    Friend WithEvents lb6a1 As System.Windows.Forms.Label
    Friend WithEvents lb6a2 As System.Windows.Forms.Label
    Friend WithEvents lb6a3 As System.Windows.Forms.Label
    Friend WithEvents lb7a As System.Windows.Forms.Label
    Friend WithEvents lb7a1 As System.Windows.Forms.Label
    Friend WithEvents lb7a2 As System.Windows.Forms.Label
    Friend WithEvents lb7a3 As System.Windows.Forms.Label
    Friend WithEvents lb8a As System.Windows.Forms.Label
    Friend WithEvents lb8a1 As System.Windows.Forms.Label
    Friend WithEvents lb8a2 As System.Windows.Forms.Label
    Friend WithEvents lb8a3 As System.Windows.Forms.Label
    Friend WithEvents lb9a As System.Windows.Forms.Label
    Friend WithEvents lb9a1 As System.Windows.Forms.Label
    Friend WithEvents lb9a2 As System.Windows.Forms.Label
    Friend WithEvents lb9a3 As System.Windows.Forms.Label
    Friend WithEvents lb10a As System.Windows.Forms.Label
    Friend WithEvents lb10a1 As System.Windows.Forms.Label
    Friend WithEvents lb10a2 As System.Windows.Forms.Label
    Friend WithEvents lb10a3 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents goed3c As System.Windows.Forms.PictureBox
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents tien1 As System.Windows.Forms.Label
    Friend WithEvents E2 As System.Windows.Forms.Label
    Friend WithEvents T3 As System.Windows.Forms.Label
    Friend WithEvents Klik1 As System.Windows.Forms.Label
    Friend WithEvents Klik2 As System.Windows.Forms.Label
    Friend WithEvents Klik7 As System.Windows.Forms.Label
    Friend WithEvents Klik8 As System.Windows.Forms.Label
    Friend WithEvents Klik9 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents Timer100 As System.Windows.Forms.Timer
    Friend WithEvents Timer3000 As System.Windows.Forms.Timer
#End Region

End Class
