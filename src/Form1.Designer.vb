<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.b1 = New System.Windows.Forms.Button()
        Me.b2 = New System.Windows.Forms.Button()
        Me.b3 = New System.Windows.Forms.Button()
        Me.b4 = New System.Windows.Forms.Button()
        Me.b5 = New System.Windows.Forms.Button()
        Me.b6 = New System.Windows.Forms.Button()
        Me.b7 = New System.Windows.Forms.Button()
        Me.b14 = New System.Windows.Forms.Button()
        Me.b13 = New System.Windows.Forms.Button()
        Me.b12 = New System.Windows.Forms.Button()
        Me.b11 = New System.Windows.Forms.Button()
        Me.b10 = New System.Windows.Forms.Button()
        Me.b9 = New System.Windows.Forms.Button()
        Me.b8 = New System.Windows.Forms.Button()
        Me.b21 = New System.Windows.Forms.Button()
        Me.b20 = New System.Windows.Forms.Button()
        Me.b19 = New System.Windows.Forms.Button()
        Me.b18 = New System.Windows.Forms.Button()
        Me.b17 = New System.Windows.Forms.Button()
        Me.b16 = New System.Windows.Forms.Button()
        Me.b15 = New System.Windows.Forms.Button()
        Me.b28 = New System.Windows.Forms.Button()
        Me.b27 = New System.Windows.Forms.Button()
        Me.b26 = New System.Windows.Forms.Button()
        Me.b25 = New System.Windows.Forms.Button()
        Me.b24 = New System.Windows.Forms.Button()
        Me.b23 = New System.Windows.Forms.Button()
        Me.b22 = New System.Windows.Forms.Button()
        Me.b35 = New System.Windows.Forms.Button()
        Me.b34 = New System.Windows.Forms.Button()
        Me.b33 = New System.Windows.Forms.Button()
        Me.b32 = New System.Windows.Forms.Button()
        Me.b31 = New System.Windows.Forms.Button()
        Me.b30 = New System.Windows.Forms.Button()
        Me.b29 = New System.Windows.Forms.Button()
        Me.b40 = New System.Windows.Forms.Button()
        Me.b39 = New System.Windows.Forms.Button()
        Me.b38 = New System.Windows.Forms.Button()
        Me.b37 = New System.Windows.Forms.Button()
        Me.b36 = New System.Windows.Forms.Button()
        Me.b49 = New System.Windows.Forms.Button()
        Me.lblcurrentwordlength = New System.Windows.Forms.Label()
        Me.b54 = New System.Windows.Forms.Button()
        Me.b51 = New System.Windows.Forms.Button()
        Me.b55 = New System.Windows.Forms.Button()
        Me.b56 = New System.Windows.Forms.Button()
        Me.b50 = New System.Windows.Forms.Button()
        Me.b53 = New System.Windows.Forms.Button()
        Me.btext1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'b1
        '
        Me.b1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b1.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b1.Location = New System.Drawing.Point(504, 100)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(80, 80)
        Me.b1.TabIndex = 2
        Me.b1.Text = "ά"
        Me.b1.UseVisualStyleBackColor = False
        '
        'b2
        '
        Me.b2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b2.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b2.Location = New System.Drawing.Point(590, 100)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(80, 80)
        Me.b2.TabIndex = 3
        Me.b2.Text = "α"
        Me.b2.UseVisualStyleBackColor = False
        '
        'b3
        '
        Me.b3.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b3.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b3.Location = New System.Drawing.Point(676, 100)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(80, 80)
        Me.b3.TabIndex = 4
        Me.b3.Text = "έ"
        Me.b3.UseVisualStyleBackColor = False
        '
        'b4
        '
        Me.b4.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b4.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b4.Location = New System.Drawing.Point(762, 100)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(80, 80)
        Me.b4.TabIndex = 5
        Me.b4.Text = "ε"
        Me.b4.UseVisualStyleBackColor = False
        '
        'b5
        '
        Me.b5.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b5.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b5.Location = New System.Drawing.Point(848, 100)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(80, 80)
        Me.b5.TabIndex = 6
        Me.b5.Text = "ό"
        Me.b5.UseVisualStyleBackColor = False
        '
        'b6
        '
        Me.b6.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b6.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b6.Location = New System.Drawing.Point(934, 100)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(80, 80)
        Me.b6.TabIndex = 7
        Me.b6.Text = "ο"
        Me.b6.UseVisualStyleBackColor = False
        '
        'b7
        '
        Me.b7.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b7.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b7.Location = New System.Drawing.Point(1020, 100)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(80, 80)
        Me.b7.TabIndex = 8
        Me.b7.Text = "ή"
        Me.b7.UseVisualStyleBackColor = False
        '
        'b14
        '
        Me.b14.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b14.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b14.Location = New System.Drawing.Point(934, 186)
        Me.b14.Name = "b14"
        Me.b14.Size = New System.Drawing.Size(80, 80)
        Me.b14.TabIndex = 15
        Me.b14.Text = "υ"
        Me.b14.UseVisualStyleBackColor = False
        '
        'b13
        '
        Me.b13.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b13.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b13.Location = New System.Drawing.Point(848, 186)
        Me.b13.Name = "b13"
        Me.b13.Size = New System.Drawing.Size(80, 80)
        Me.b13.TabIndex = 14
        Me.b13.Text = "ύ"
        Me.b13.UseVisualStyleBackColor = False
        '
        'b12
        '
        Me.b12.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b12.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b12.Location = New System.Drawing.Point(762, 186)
        Me.b12.Name = "b12"
        Me.b12.Size = New System.Drawing.Size(80, 80)
        Me.b12.TabIndex = 13
        Me.b12.Text = "ω"
        Me.b12.UseVisualStyleBackColor = False
        '
        'b11
        '
        Me.b11.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b11.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b11.Location = New System.Drawing.Point(676, 186)
        Me.b11.Name = "b11"
        Me.b11.Size = New System.Drawing.Size(80, 80)
        Me.b11.TabIndex = 12
        Me.b11.Text = "ώ"
        Me.b11.UseVisualStyleBackColor = False
        '
        'b10
        '
        Me.b10.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b10.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b10.Location = New System.Drawing.Point(590, 186)
        Me.b10.Name = "b10"
        Me.b10.Size = New System.Drawing.Size(80, 80)
        Me.b10.TabIndex = 11
        Me.b10.Text = "ι"
        Me.b10.UseVisualStyleBackColor = False
        '
        'b9
        '
        Me.b9.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b9.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b9.Location = New System.Drawing.Point(504, 186)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(80, 80)
        Me.b9.TabIndex = 10
        Me.b9.Text = "ί"
        Me.b9.UseVisualStyleBackColor = False
        '
        'b8
        '
        Me.b8.BackColor = System.Drawing.Color.PaleTurquoise
        Me.b8.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b8.Location = New System.Drawing.Point(1106, 100)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(80, 80)
        Me.b8.TabIndex = 9
        Me.b8.Text = "η"
        Me.b8.UseVisualStyleBackColor = False
        '
        'b21
        '
        Me.b21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b21.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b21.Location = New System.Drawing.Point(848, 272)
        Me.b21.Name = "b21"
        Me.b21.Size = New System.Drawing.Size(80, 80)
        Me.b21.TabIndex = 22
        Me.b21.Text = "λ"
        Me.b21.UseVisualStyleBackColor = False
        '
        'b20
        '
        Me.b20.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b20.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b20.Location = New System.Drawing.Point(762, 272)
        Me.b20.Name = "b20"
        Me.b20.Size = New System.Drawing.Size(80, 80)
        Me.b20.TabIndex = 21
        Me.b20.Text = "κ"
        Me.b20.UseVisualStyleBackColor = False
        '
        'b19
        '
        Me.b19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b19.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b19.Location = New System.Drawing.Point(676, 272)
        Me.b19.Name = "b19"
        Me.b19.Size = New System.Drawing.Size(80, 80)
        Me.b19.TabIndex = 20
        Me.b19.Text = "θ"
        Me.b19.UseVisualStyleBackColor = False
        '
        'b18
        '
        Me.b18.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b18.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b18.Location = New System.Drawing.Point(590, 272)
        Me.b18.Name = "b18"
        Me.b18.Size = New System.Drawing.Size(80, 80)
        Me.b18.TabIndex = 19
        Me.b18.Text = "ζ"
        Me.b18.UseVisualStyleBackColor = False
        '
        'b17
        '
        Me.b17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b17.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b17.Location = New System.Drawing.Point(504, 272)
        Me.b17.Name = "b17"
        Me.b17.Size = New System.Drawing.Size(80, 80)
        Me.b17.TabIndex = 18
        Me.b17.Text = "δ"
        Me.b17.UseVisualStyleBackColor = False
        '
        'b16
        '
        Me.b16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b16.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b16.Location = New System.Drawing.Point(1106, 186)
        Me.b16.Name = "b16"
        Me.b16.Size = New System.Drawing.Size(80, 80)
        Me.b16.TabIndex = 17
        Me.b16.Text = "γ"
        Me.b16.UseVisualStyleBackColor = False
        '
        'b15
        '
        Me.b15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b15.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b15.Location = New System.Drawing.Point(1020, 186)
        Me.b15.Name = "b15"
        Me.b15.Size = New System.Drawing.Size(80, 80)
        Me.b15.TabIndex = 16
        Me.b15.Text = "β"
        Me.b15.UseVisualStyleBackColor = False
        '
        'b28
        '
        Me.b28.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b28.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b28.Location = New System.Drawing.Point(762, 358)
        Me.b28.Name = "b28"
        Me.b28.Size = New System.Drawing.Size(80, 80)
        Me.b28.TabIndex = 29
        Me.b28.Text = "τ"
        Me.b28.UseVisualStyleBackColor = False
        '
        'b27
        '
        Me.b27.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b27.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b27.Location = New System.Drawing.Point(676, 358)
        Me.b27.Name = "b27"
        Me.b27.Size = New System.Drawing.Size(80, 80)
        Me.b27.TabIndex = 28
        Me.b27.Text = "σ"
        Me.b27.UseVisualStyleBackColor = False
        '
        'b26
        '
        Me.b26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b26.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b26.Location = New System.Drawing.Point(590, 358)
        Me.b26.Name = "b26"
        Me.b26.Size = New System.Drawing.Size(80, 80)
        Me.b26.TabIndex = 27
        Me.b26.Text = "ρ"
        Me.b26.UseVisualStyleBackColor = False
        '
        'b25
        '
        Me.b25.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b25.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b25.Location = New System.Drawing.Point(504, 358)
        Me.b25.Name = "b25"
        Me.b25.Size = New System.Drawing.Size(80, 80)
        Me.b25.TabIndex = 26
        Me.b25.Text = "π"
        Me.b25.UseVisualStyleBackColor = False
        '
        'b24
        '
        Me.b24.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b24.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b24.Location = New System.Drawing.Point(1106, 272)
        Me.b24.Name = "b24"
        Me.b24.Size = New System.Drawing.Size(80, 80)
        Me.b24.TabIndex = 25
        Me.b24.Text = "ξ"
        Me.b24.UseVisualStyleBackColor = False
        '
        'b23
        '
        Me.b23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b23.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b23.Location = New System.Drawing.Point(1020, 272)
        Me.b23.Name = "b23"
        Me.b23.Size = New System.Drawing.Size(80, 80)
        Me.b23.TabIndex = 24
        Me.b23.Text = "ν"
        Me.b23.UseVisualStyleBackColor = False
        '
        'b22
        '
        Me.b22.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b22.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b22.Location = New System.Drawing.Point(934, 272)
        Me.b22.Name = "b22"
        Me.b22.Size = New System.Drawing.Size(80, 80)
        Me.b22.TabIndex = 23
        Me.b22.Text = "μ"
        Me.b22.UseVisualStyleBackColor = False
        '
        'b35
        '
        Me.b35.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b35.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b35.Location = New System.Drawing.Point(676, 444)
        Me.b35.Name = "b35"
        Me.b35.Size = New System.Drawing.Size(80, 80)
        Me.b35.TabIndex = 36
        Me.b35.UseVisualStyleBackColor = False
        '
        'b34
        '
        Me.b34.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b34.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b34.Location = New System.Drawing.Point(590, 444)
        Me.b34.Name = "b34"
        Me.b34.Size = New System.Drawing.Size(80, 80)
        Me.b34.TabIndex = 35
        Me.b34.UseVisualStyleBackColor = False
        '
        'b33
        '
        Me.b33.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b33.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b33.Location = New System.Drawing.Point(504, 444)
        Me.b33.Name = "b33"
        Me.b33.Size = New System.Drawing.Size(80, 80)
        Me.b33.TabIndex = 34
        Me.b33.UseVisualStyleBackColor = False
        '
        'b32
        '
        Me.b32.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b32.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b32.Location = New System.Drawing.Point(1106, 358)
        Me.b32.Name = "b32"
        Me.b32.Size = New System.Drawing.Size(80, 80)
        Me.b32.TabIndex = 33
        Me.b32.Text = "ς"
        Me.b32.UseVisualStyleBackColor = False
        '
        'b31
        '
        Me.b31.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b31.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b31.Location = New System.Drawing.Point(1020, 358)
        Me.b31.Name = "b31"
        Me.b31.Size = New System.Drawing.Size(80, 80)
        Me.b31.TabIndex = 32
        Me.b31.Text = "ψ"
        Me.b31.UseVisualStyleBackColor = False
        '
        'b30
        '
        Me.b30.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b30.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b30.Location = New System.Drawing.Point(934, 358)
        Me.b30.Name = "b30"
        Me.b30.Size = New System.Drawing.Size(80, 80)
        Me.b30.TabIndex = 31
        Me.b30.Text = "χ"
        Me.b30.UseVisualStyleBackColor = False
        '
        'b29
        '
        Me.b29.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b29.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b29.Location = New System.Drawing.Point(848, 358)
        Me.b29.Name = "b29"
        Me.b29.Size = New System.Drawing.Size(80, 80)
        Me.b29.TabIndex = 30
        Me.b29.Text = "φ"
        Me.b29.UseVisualStyleBackColor = False
        '
        'b40
        '
        Me.b40.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b40.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b40.Location = New System.Drawing.Point(1106, 444)
        Me.b40.Name = "b40"
        Me.b40.Size = New System.Drawing.Size(80, 80)
        Me.b40.TabIndex = 41
        Me.b40.UseVisualStyleBackColor = False
        '
        'b39
        '
        Me.b39.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b39.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b39.Location = New System.Drawing.Point(1020, 444)
        Me.b39.Name = "b39"
        Me.b39.Size = New System.Drawing.Size(80, 80)
        Me.b39.TabIndex = 40
        Me.b39.UseVisualStyleBackColor = False
        '
        'b38
        '
        Me.b38.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b38.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b38.Location = New System.Drawing.Point(934, 444)
        Me.b38.Name = "b38"
        Me.b38.Size = New System.Drawing.Size(80, 80)
        Me.b38.TabIndex = 39
        Me.b38.UseVisualStyleBackColor = False
        '
        'b37
        '
        Me.b37.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b37.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b37.Location = New System.Drawing.Point(848, 444)
        Me.b37.Name = "b37"
        Me.b37.Size = New System.Drawing.Size(80, 80)
        Me.b37.TabIndex = 38
        Me.b37.UseVisualStyleBackColor = False
        '
        'b36
        '
        Me.b36.BackColor = System.Drawing.Color.WhiteSmoke
        Me.b36.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b36.Location = New System.Drawing.Point(762, 444)
        Me.b36.Name = "b36"
        Me.b36.Size = New System.Drawing.Size(80, 80)
        Me.b36.TabIndex = 37
        Me.b36.UseVisualStyleBackColor = False
        '
        'b49
        '
        Me.b49.BackColor = System.Drawing.Color.Pink
        Me.b49.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b49.ForeColor = System.Drawing.Color.Black
        Me.b49.Location = New System.Drawing.Point(504, 703)
        Me.b49.Name = "b49"
        Me.b49.Size = New System.Drawing.Size(80, 80)
        Me.b49.TabIndex = 42
        Me.b49.Text = ";"
        Me.b49.UseVisualStyleBackColor = False
        '
        'lblcurrentwordlength
        '
        Me.lblcurrentwordlength.AutoSize = True
        Me.lblcurrentwordlength.Location = New System.Drawing.Point(172, 684)
        Me.lblcurrentwordlength.Name = "lblcurrentwordlength"
        Me.lblcurrentwordlength.Size = New System.Drawing.Size(39, 13)
        Me.lblcurrentwordlength.TabIndex = 51
        Me.lblcurrentwordlength.Text = "Label1"
        Me.lblcurrentwordlength.Visible = False
        '
        'b54
        '
        Me.b54.BackColor = System.Drawing.Color.Pink
        Me.b54.Font = New System.Drawing.Font("Arial", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b54.ForeColor = System.Drawing.Color.Black
        Me.b54.Location = New System.Drawing.Point(934, 703)
        Me.b54.Name = "b54"
        Me.b54.Size = New System.Drawing.Size(80, 80)
        Me.b54.TabIndex = 46
        Me.b54.Text = "Aa"
        Me.b54.UseVisualStyleBackColor = False
        '
        'b51
        '
        Me.b51.BackColor = System.Drawing.Color.Pink
        Me.b51.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b51.ForeColor = System.Drawing.Color.Black
        Me.b51.Location = New System.Drawing.Point(676, 703)
        Me.b51.Name = "b51"
        Me.b51.Size = New System.Drawing.Size(80, 80)
        Me.b51.TabIndex = 44
        Me.b51.Text = "."
        Me.b51.UseVisualStyleBackColor = False
        '
        'b55
        '
        Me.b55.BackColor = System.Drawing.Color.Pink
        Me.b55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.b55.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b55.ForeColor = System.Drawing.Color.Black
        Me.b55.Image = CType(resources.GetObject("b55.Image"), System.Drawing.Image)
        Me.b55.Location = New System.Drawing.Point(1020, 703)
        Me.b55.Name = "b55"
        Me.b55.Size = New System.Drawing.Size(80, 80)
        Me.b55.TabIndex = 47
        Me.b55.UseVisualStyleBackColor = False
        '
        'b56
        '
        Me.b56.BackColor = System.Drawing.Color.Pink
        Me.b56.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b56.ForeColor = System.Drawing.Color.Black
        Me.b56.Image = CType(resources.GetObject("b56.Image"), System.Drawing.Image)
        Me.b56.Location = New System.Drawing.Point(1106, 703)
        Me.b56.Name = "b56"
        Me.b56.Size = New System.Drawing.Size(80, 80)
        Me.b56.TabIndex = 48
        Me.b56.UseVisualStyleBackColor = False
        '
        'b50
        '
        Me.b50.BackColor = System.Drawing.Color.Pink
        Me.b50.Font = New System.Drawing.Font("Arial", 72.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b50.ForeColor = System.Drawing.Color.Black
        Me.b50.Location = New System.Drawing.Point(590, 703)
        Me.b50.Name = "b50"
        Me.b50.Size = New System.Drawing.Size(80, 80)
        Me.b50.TabIndex = 43
        Me.b50.Text = ","
        Me.b50.UseVisualStyleBackColor = False
        '
        'b53
        '
        Me.b53.BackColor = System.Drawing.Color.Pink
        Me.b53.Font = New System.Drawing.Font("Arial", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.b53.ForeColor = System.Drawing.Color.Black
        Me.b53.Image = CType(resources.GetObject("b53.Image"), System.Drawing.Image)
        Me.b53.Location = New System.Drawing.Point(848, 703)
        Me.b53.Name = "b53"
        Me.b53.Size = New System.Drawing.Size(80, 80)
        Me.b53.TabIndex = 45
        Me.b53.UseVisualStyleBackColor = False
        '
        'btext1
        '
        Me.btext1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btext1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.btext1.Location = New System.Drawing.Point(481, 616)
        Me.btext1.Name = "btext1"
        Me.btext1.Size = New System.Drawing.Size(80, 80)
        Me.btext1.TabIndex = 1
        Me.btext1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btext1.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.CausesValidation = False
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 26.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(161, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(567, 616)
        Me.TextBox1.MaxLength = 100
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(596, 61)
        Me.TextBox1.TabIndex = 0
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SteelBlue
        Me.ClientSize = New System.Drawing.Size(1612, 912)
        Me.Controls.Add(Me.b53)
        Me.Controls.Add(Me.btext1)
        Me.Controls.Add(Me.b50)
        Me.Controls.Add(Me.b56)
        Me.Controls.Add(Me.b55)
        Me.Controls.Add(Me.b54)
        Me.Controls.Add(Me.b51)
        Me.Controls.Add(Me.lblcurrentwordlength)
        Me.Controls.Add(Me.b49)
        Me.Controls.Add(Me.b40)
        Me.Controls.Add(Me.b39)
        Me.Controls.Add(Me.b38)
        Me.Controls.Add(Me.b37)
        Me.Controls.Add(Me.b36)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.b35)
        Me.Controls.Add(Me.b34)
        Me.Controls.Add(Me.b33)
        Me.Controls.Add(Me.b32)
        Me.Controls.Add(Me.b31)
        Me.Controls.Add(Me.b30)
        Me.Controls.Add(Me.b29)
        Me.Controls.Add(Me.b28)
        Me.Controls.Add(Me.b27)
        Me.Controls.Add(Me.b26)
        Me.Controls.Add(Me.b25)
        Me.Controls.Add(Me.b24)
        Me.Controls.Add(Me.b23)
        Me.Controls.Add(Me.b22)
        Me.Controls.Add(Me.b21)
        Me.Controls.Add(Me.b20)
        Me.Controls.Add(Me.b19)
        Me.Controls.Add(Me.b18)
        Me.Controls.Add(Me.b17)
        Me.Controls.Add(Me.b16)
        Me.Controls.Add(Me.b15)
        Me.Controls.Add(Me.b14)
        Me.Controls.Add(Me.b13)
        Me.Controls.Add(Me.b12)
        Me.Controls.Add(Me.b11)
        Me.Controls.Add(Me.b10)
        Me.Controls.Add(Me.b9)
        Me.Controls.Add(Me.b8)
        Me.Controls.Add(Me.b7)
        Me.Controls.Add(Me.b6)
        Me.Controls.Add(Me.b5)
        Me.Controls.Add(Me.b4)
        Me.Controls.Add(Me.b3)
        Me.Controls.Add(Me.b2)
        Me.Controls.Add(Me.b1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.Text = "EYEWRITE"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents b2 As System.Windows.Forms.Button
    Friend WithEvents b3 As System.Windows.Forms.Button
    Friend WithEvents b4 As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents b6 As System.Windows.Forms.Button
    Friend WithEvents b7 As System.Windows.Forms.Button
    Friend WithEvents b14 As System.Windows.Forms.Button
    Friend WithEvents b13 As System.Windows.Forms.Button
    Friend WithEvents b12 As System.Windows.Forms.Button
    Friend WithEvents b11 As System.Windows.Forms.Button
    Friend WithEvents b10 As System.Windows.Forms.Button
    Friend WithEvents b9 As System.Windows.Forms.Button
    Friend WithEvents b8 As System.Windows.Forms.Button
    Friend WithEvents b21 As System.Windows.Forms.Button
    Friend WithEvents b20 As System.Windows.Forms.Button
    Friend WithEvents b19 As System.Windows.Forms.Button
    Friend WithEvents b18 As System.Windows.Forms.Button
    Friend WithEvents b17 As System.Windows.Forms.Button
    Friend WithEvents b16 As System.Windows.Forms.Button
    Friend WithEvents b15 As System.Windows.Forms.Button
    Friend WithEvents b28 As System.Windows.Forms.Button
    Friend WithEvents b27 As System.Windows.Forms.Button
    Friend WithEvents b26 As System.Windows.Forms.Button
    Friend WithEvents b25 As System.Windows.Forms.Button
    Friend WithEvents b24 As System.Windows.Forms.Button
    Friend WithEvents b23 As System.Windows.Forms.Button
    Friend WithEvents b22 As System.Windows.Forms.Button
    Friend WithEvents b35 As System.Windows.Forms.Button
    Friend WithEvents b34 As System.Windows.Forms.Button
    Friend WithEvents b33 As System.Windows.Forms.Button
    Friend WithEvents b32 As System.Windows.Forms.Button
    Friend WithEvents b31 As System.Windows.Forms.Button
    Friend WithEvents b30 As System.Windows.Forms.Button
    Friend WithEvents b29 As System.Windows.Forms.Button
    Friend WithEvents b40 As System.Windows.Forms.Button
    Friend WithEvents b39 As System.Windows.Forms.Button
    Friend WithEvents b38 As System.Windows.Forms.Button
    Friend WithEvents b37 As System.Windows.Forms.Button
    Friend WithEvents b36 As System.Windows.Forms.Button
    Friend WithEvents b49 As System.Windows.Forms.Button
    Friend WithEvents lblcurrentwordlength As System.Windows.Forms.Label
    Friend WithEvents b54 As System.Windows.Forms.Button
    Friend WithEvents b51 As System.Windows.Forms.Button
    Friend WithEvents b55 As System.Windows.Forms.Button
    Friend WithEvents b56 As System.Windows.Forms.Button
    Friend WithEvents b50 As System.Windows.Forms.Button
    Friend WithEvents b53 As System.Windows.Forms.Button
    Friend WithEvents btext1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

End Class
