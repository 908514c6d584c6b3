<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_btEpochTimeConversion
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_btEpochTimeConversion))
        Button1 = New Button()
        Label1 = New Label()
        TextBox1 = New TextBox()
        RadioButton1 = New RadioButton()
        RadioButton2 = New RadioButton()
        Label2 = New Label()
        Label4 = New Label()
        DateTimePicker1 = New DateTimePicker()
        PictureBox1 = New PictureBox()
        Label3 = New Label()
        txtTimeInSeconds = New TextBox()
        txtTimeInMilliSeconds = New TextBox()
        nudMilliSeconds = New NumericUpDown()
        lblDotSep = New Label()
        CType(PictureBox1, ComponentModel.ISupportInitialize).BeginInit()
        CType(nudMilliSeconds, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' Button1
        ' 
        Button1.Location = New Point(191, 180)
        Button1.Margin = New Padding(4, 3, 4, 3)
        Button1.Name = "Button1"
        Button1.Size = New Size(75, 28)
        Button1.TabIndex = 0
        Button1.Text = "Convert"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(14, 37)
        Label1.Margin = New Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New Size(154, 15)
        Label1.TabIndex = 1
        Label1.Text = "Enter value to be converted:"
        ' 
        ' TextBox1
        ' 
        TextBox1.Location = New Point(14, 55)
        TextBox1.Margin = New Padding(4, 3, 4, 3)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New Size(163, 23)
        TextBox1.TabIndex = 2
        ' 
        ' RadioButton1
        ' 
        RadioButton1.AutoSize = True
        RadioButton1.Location = New Point(247, 37)
        RadioButton1.Margin = New Padding(4, 3, 4, 3)
        RadioButton1.Name = "RadioButton1"
        RadioButton1.Size = New Size(167, 19)
        RadioButton1.TabIndex = 6
        RadioButton1.Text = "Human date to Timestamp"
        RadioButton1.UseVisualStyleBackColor = True
        ' 
        ' RadioButton2
        ' 
        RadioButton2.AutoSize = True
        RadioButton2.Location = New Point(247, 60)
        RadioButton2.Margin = New Padding(4, 3, 4, 3)
        RadioButton2.Name = "RadioButton2"
        RadioButton2.Size = New Size(167, 19)
        RadioButton2.TabIndex = 7
        RadioButton2.Text = "Timestamp to Human date"
        RadioButton2.UseVisualStyleBackColor = True
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        Label2.Location = New Point(9, 9)
        Label2.Margin = New Padding(4, 0, 4, 0)
        Label2.Name = "Label2"
        Label2.Size = New Size(316, 13)
        Label2.TabIndex = 1
        Label2.Text = "Convert epoch to human-readable date and vice versa"
        ' 
        ' Label4
        ' 
        Label4.AutoSize = True
        Label4.Location = New Point(14, 92)
        Label4.Margin = New Padding(4, 0, 4, 0)
        Label4.Name = "Label4"
        Label4.Size = New Size(17, 15)
        Label4.TabIndex = 9
        Label4.Text = "ss"
        ' 
        ' DateTimePicker1
        ' 
        DateTimePicker1.CustomFormat = "dd.MM.yyyy HH:mm:ss"
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker1.Location = New Point(14, 55)
        DateTimePicker1.Margin = New Padding(4, 3, 4, 3)
        DateTimePicker1.Name = "DateTimePicker1"
        DateTimePicker1.Size = New Size(163, 23)
        DateTimePicker1.TabIndex = 10
        ' 
        ' PictureBox1
        ' 
        PictureBox1.Location = New Point(420, 180)
        PictureBox1.Margin = New Padding(4, 3, 4, 3)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(28, 28)
        PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        PictureBox1.TabIndex = 11
        PictureBox1.TabStop = False
        ' 
        ' Label3
        ' 
        Label3.AutoSize = True
        Label3.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Underline, GraphicsUnit.Point, CByte(0))
        Label3.ForeColor = Color.Blue
        Label3.Location = New Point(9, 189)
        Label3.Margin = New Padding(4, 0, 4, 0)
        Label3.Name = "Label3"
        Label3.Size = New Size(149, 13)
        Label3.TabIndex = 13
        Label3.Text = "https://www.toolmaker.example"
        ' 
        ' txtTimeInSeconds
        ' 
        txtTimeInSeconds.BorderStyle = BorderStyle.None
        txtTimeInSeconds.Location = New Point(14, 120)
        txtTimeInSeconds.Margin = New Padding(4, 3, 4, 3)
        txtTimeInSeconds.Name = "txtTimeInSeconds"
        txtTimeInSeconds.ReadOnly = True
        txtTimeInSeconds.Size = New Size(406, 16)
        txtTimeInSeconds.TabIndex = 14
        ' 
        ' txtTimeInMilliSeconds
        ' 
        txtTimeInMilliSeconds.BorderStyle = BorderStyle.None
        txtTimeInMilliSeconds.Location = New Point(14, 148)
        txtTimeInMilliSeconds.Margin = New Padding(4, 3, 4, 3)
        txtTimeInMilliSeconds.Name = "txtTimeInMilliSeconds"
        txtTimeInMilliSeconds.ReadOnly = True
        txtTimeInMilliSeconds.Size = New Size(406, 16)
        txtTimeInMilliSeconds.TabIndex = 15
        ' 
        ' nudMilliSeconds
        ' 
        nudMilliSeconds.Location = New Point(187, 55)
        nudMilliSeconds.Margin = New Padding(4, 3, 4, 3)
        nudMilliSeconds.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        nudMilliSeconds.Name = "nudMilliSeconds"
        nudMilliSeconds.Size = New Size(47, 23)
        nudMilliSeconds.TabIndex = 17
        ' 
        ' lblDotSep
        ' 
        lblDotSep.AutoSize = True
        lblDotSep.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, CByte(0))
        lblDotSep.Location = New Point(177, 60)
        lblDotSep.Margin = New Padding(4, 0, 4, 0)
        lblDotSep.Name = "lblDotSep"
        lblDotSep.Size = New Size(11, 13)
        lblDotSep.TabIndex = 18
        lblDotSep.Text = "."
        ' 
        ' frm_btEpochTimeConversion
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(451, 215)
        Controls.Add(nudMilliSeconds)
        Controls.Add(txtTimeInMilliSeconds)
        Controls.Add(txtTimeInSeconds)
        Controls.Add(Label3)
        Controls.Add(PictureBox1)
        Controls.Add(DateTimePicker1)
        Controls.Add(Label4)
        Controls.Add(RadioButton2)
        Controls.Add(RadioButton1)
        Controls.Add(TextBox1)
        Controls.Add(Label2)
        Controls.Add(Label1)
        Controls.Add(Button1)
        Controls.Add(lblDotSep)
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Margin = New Padding(4, 3, 4, 3)
        Name = "frm_btEpochTimeConversion"
        Text = "btEpoch Time Conversion Tool"
        CType(PictureBox1, ComponentModel.ISupportInitialize).EndInit()
        CType(nudMilliSeconds, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents DateTimePicker1 As DateTimePicker
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label3 As Label
    Friend WithEvents txtTimeInSeconds As TextBox
    Friend WithEvents txtTimeInMilliSeconds As TextBox
    Friend WithEvents nudMilliSeconds As NumericUpDown
    Friend WithEvents lblDotSep As Label
End Class
