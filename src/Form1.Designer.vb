<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ListBox_InputFiles = New System.Windows.Forms.ListBox
        Me.Label_Input_Caption = New System.Windows.Forms.Label
        Me.Button_Input_GetFiles = New System.Windows.Forms.Button
        Me.Button_Input_GetFolder = New System.Windows.Forms.Button
        Me.Button_Input_EraseList = New System.Windows.Forms.Button
        Me.Button_Input_EraseSelected = New System.Windows.Forms.Button
        Me.Label_Seperator_01 = New System.Windows.Forms.Label
        Me.Label_Output_Folder = New System.Windows.Forms.Label
        Me.TextBox_OutputFolder = New System.Windows.Forms.TextBox
        Me.Label_Output_Options = New System.Windows.Forms.Label
        Me.Button_Output_GetFolder = New System.Windows.Forms.Button
        Me.ComboBox_OP_Format = New System.Windows.Forms.ComboBox
        Me.Label_OP_Format = New System.Windows.Forms.Label
        Me.Panel_MP3 = New System.Windows.Forms.Panel
        Me.CheckBox_MP3_ErrorProtection = New System.Windows.Forms.CheckBox
        Me.CheckBox_MP3_NonOriginal = New System.Windows.Forms.CheckBox
        Me.CheckBox_MP3_Copyright = New System.Windows.Forms.CheckBox
        Me.CheckBox_MP3_DownmixMono = New System.Windows.Forms.CheckBox
        Me.Label_MP3_Stereo = New System.Windows.Forms.Label
        Me.ComboBox_MP3_Stereo = New System.Windows.Forms.ComboBox
        Me.Label_MP3_Frequenzy = New System.Windows.Forms.Label
        Me.ComboBox_MP3_Frequenzy = New System.Windows.Forms.ComboBox
        Me.Label_MP3_Quality = New System.Windows.Forms.Label
        Me.ComboBox_MP3_Quality = New System.Windows.Forms.ComboBox
        Me.Label_MP3_Bitrate = New System.Windows.Forms.Label
        Me.ComboBox_MP3_Bitrate = New System.Windows.Forms.ComboBox
        Me.Label_MP3_Mode = New System.Windows.Forms.Label
        Me.ComboBox_MP3_Mode = New System.Windows.Forms.ComboBox
        Me.Button_StartEncode = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Panel_MPC = New System.Windows.Forms.Panel
        Me.Label_MPC_Quality = New System.Windows.Forms.Label
        Me.ComboBox_MPC_Quality = New System.Windows.Forms.ComboBox
        Me.Panel_Ogg = New System.Windows.Forms.Panel
        Me.CheckBox_Ogg_Managed = New System.Windows.Forms.CheckBox
        Me.CheckBox_Ogg_DownmixMono = New System.Windows.Forms.CheckBox
        Me.Label_Ogg_Frequenzy = New System.Windows.Forms.Label
        Me.ComboBox_Ogg_Frequenzy = New System.Windows.Forms.ComboBox
        Me.Label_Ogg_Quality = New System.Windows.Forms.Label
        Me.ComboBox_Ogg_Quality = New System.Windows.Forms.ComboBox
        Me.Label_Ogg_Bitrate = New System.Windows.Forms.Label
        Me.ComboBox_Ogg_Bitrate = New System.Windows.Forms.ComboBox
        Me.Label_Ogg_Mode = New System.Windows.Forms.Label
        Me.ComboBox_Ogg_Mode = New System.Windows.Forms.ComboBox
        Me.Panel_Info = New System.Windows.Forms.Panel
        Me.Panel_Info_Now = New System.Windows.Forms.Panel
        Me.Label_Info_Now_Explain = New System.Windows.Forms.Label
        Me.Label_Info_Now_Info = New System.Windows.Forms.Label
        Me.Label_Info_Now_ToFile = New System.Windows.Forms.Label
        Me.Label_Info_Now_To = New System.Windows.Forms.Label
        Me.Label_Info_Now_FromFile = New System.Windows.Forms.Label
        Me.Label_Info_Now_From = New System.Windows.Forms.Label
        Me.Label_Info_Caption = New System.Windows.Forms.Label
        Me.Panel_Output_Options = New System.Windows.Forms.Panel
        Me.Panel_MP3.SuspendLayout()
        Me.Panel_MPC.SuspendLayout()
        Me.Panel_Ogg.SuspendLayout()
        Me.Panel_Info.SuspendLayout()
        Me.Panel_Info_Now.SuspendLayout()
        Me.Panel_Output_Options.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox_InputFiles
        '
        Me.ListBox_InputFiles.AllowDrop = True
        Me.ListBox_InputFiles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox_InputFiles.FormattingEnabled = True
        Me.ListBox_InputFiles.Location = New System.Drawing.Point(8, 23)
        Me.ListBox_InputFiles.Name = "ListBox_InputFiles"
        Me.ListBox_InputFiles.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox_InputFiles.Size = New System.Drawing.Size(448, 197)
        Me.ListBox_InputFiles.TabIndex = 0
        '
        'Label_Input_Caption
        '
        Me.Label_Input_Caption.BackColor = System.Drawing.Color.DarkGray
        Me.Label_Input_Caption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Input_Caption.Location = New System.Drawing.Point(8, 8)
        Me.Label_Input_Caption.Name = "Label_Input_Caption"
        Me.Label_Input_Caption.Size = New System.Drawing.Size(448, 16)
        Me.Label_Input_Caption.TabIndex = 1
        Me.Label_Input_Caption.Text = "Input Files:"
        '
        'Button_Input_GetFiles
        '
        Me.Button_Input_GetFiles.BackColor = System.Drawing.Color.LightGray
        Me.Button_Input_GetFiles.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_Input_GetFiles.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Input_GetFiles.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Input_GetFiles.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Input_GetFiles.Location = New System.Drawing.Point(464, 24)
        Me.Button_Input_GetFiles.Name = "Button_Input_GetFiles"
        Me.Button_Input_GetFiles.Size = New System.Drawing.Size(104, 24)
        Me.Button_Input_GetFiles.TabIndex = 2
        Me.Button_Input_GetFiles.Text = "Get Files"
        Me.Button_Input_GetFiles.UseVisualStyleBackColor = False
        '
        'Button_Input_GetFolder
        '
        Me.Button_Input_GetFolder.BackColor = System.Drawing.Color.LightGray
        Me.Button_Input_GetFolder.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_Input_GetFolder.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Input_GetFolder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Input_GetFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Input_GetFolder.Location = New System.Drawing.Point(464, 56)
        Me.Button_Input_GetFolder.Name = "Button_Input_GetFolder"
        Me.Button_Input_GetFolder.Size = New System.Drawing.Size(104, 24)
        Me.Button_Input_GetFolder.TabIndex = 3
        Me.Button_Input_GetFolder.Text = "Get Folder"
        Me.Button_Input_GetFolder.UseVisualStyleBackColor = False
        '
        'Button_Input_EraseList
        '
        Me.Button_Input_EraseList.BackColor = System.Drawing.Color.LightGray
        Me.Button_Input_EraseList.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_Input_EraseList.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Input_EraseList.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Input_EraseList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Input_EraseList.Location = New System.Drawing.Point(464, 131)
        Me.Button_Input_EraseList.Name = "Button_Input_EraseList"
        Me.Button_Input_EraseList.Size = New System.Drawing.Size(104, 24)
        Me.Button_Input_EraseList.TabIndex = 4
        Me.Button_Input_EraseList.Text = "Erase List"
        Me.Button_Input_EraseList.UseVisualStyleBackColor = False
        '
        'Button_Input_EraseSelected
        '
        Me.Button_Input_EraseSelected.BackColor = System.Drawing.Color.LightGray
        Me.Button_Input_EraseSelected.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_Input_EraseSelected.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Input_EraseSelected.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Input_EraseSelected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Input_EraseSelected.Location = New System.Drawing.Point(464, 99)
        Me.Button_Input_EraseSelected.Name = "Button_Input_EraseSelected"
        Me.Button_Input_EraseSelected.Size = New System.Drawing.Size(104, 24)
        Me.Button_Input_EraseSelected.TabIndex = 5
        Me.Button_Input_EraseSelected.Text = "Erase Selected"
        Me.Button_Input_EraseSelected.UseVisualStyleBackColor = False
        '
        'Label_Seperator_01
        '
        Me.Label_Seperator_01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Seperator_01.Location = New System.Drawing.Point(464, 176)
        Me.Label_Seperator_01.Name = "Label_Seperator_01"
        Me.Label_Seperator_01.Size = New System.Drawing.Size(104, 1)
        Me.Label_Seperator_01.TabIndex = 6
        '
        'Label_Output_Folder
        '
        Me.Label_Output_Folder.BackColor = System.Drawing.Color.DarkGray
        Me.Label_Output_Folder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Output_Folder.Location = New System.Drawing.Point(8, 237)
        Me.Label_Output_Folder.Name = "Label_Output_Folder"
        Me.Label_Output_Folder.Size = New System.Drawing.Size(448, 16)
        Me.Label_Output_Folder.TabIndex = 7
        Me.Label_Output_Folder.Text = "Output Directory:"
        '
        'TextBox_OutputFolder
        '
        Me.TextBox_OutputFolder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_OutputFolder.Location = New System.Drawing.Point(8, 252)
        Me.TextBox_OutputFolder.Name = "TextBox_OutputFolder"
        Me.TextBox_OutputFolder.Size = New System.Drawing.Size(448, 20)
        Me.TextBox_OutputFolder.TabIndex = 8
        '
        'Label_Output_Options
        '
        Me.Label_Output_Options.BackColor = System.Drawing.Color.DarkGray
        Me.Label_Output_Options.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Output_Options.Location = New System.Drawing.Point(-1, -1)
        Me.Label_Output_Options.Name = "Label_Output_Options"
        Me.Label_Output_Options.Size = New System.Drawing.Size(560, 16)
        Me.Label_Output_Options.TabIndex = 10
        Me.Label_Output_Options.Text = "Output Options:"
        '
        'Button_Output_GetFolder
        '
        Me.Button_Output_GetFolder.BackColor = System.Drawing.Color.LightGray
        Me.Button_Output_GetFolder.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_Output_GetFolder.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Output_GetFolder.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_Output_GetFolder.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_Output_GetFolder.Location = New System.Drawing.Point(464, 248)
        Me.Button_Output_GetFolder.Name = "Button_Output_GetFolder"
        Me.Button_Output_GetFolder.Size = New System.Drawing.Size(104, 24)
        Me.Button_Output_GetFolder.TabIndex = 11
        Me.Button_Output_GetFolder.Text = "Get Folder"
        Me.Button_Output_GetFolder.UseVisualStyleBackColor = False
        '
        'ComboBox_OP_Format
        '
        Me.ComboBox_OP_Format.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_OP_Format.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_OP_Format.BackColor = System.Drawing.Color.White
        Me.ComboBox_OP_Format.FormattingEnabled = True
        Me.ComboBox_OP_Format.Items.AddRange(New Object() {"mp3 (Lame)", "ogg (Vorbis)", "mpc (Musepack)", "wav (Raw PCM)"})
        Me.ComboBox_OP_Format.Location = New System.Drawing.Point(7, 39)
        Me.ComboBox_OP_Format.Name = "ComboBox_OP_Format"
        Me.ComboBox_OP_Format.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_OP_Format.TabIndex = 12
        '
        'Label_OP_Format
        '
        Me.Label_OP_Format.BackColor = System.Drawing.Color.DarkGray
        Me.Label_OP_Format.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_OP_Format.Location = New System.Drawing.Point(7, 23)
        Me.Label_OP_Format.Name = "Label_OP_Format"
        Me.Label_OP_Format.Size = New System.Drawing.Size(112, 16)
        Me.Label_OP_Format.TabIndex = 14
        Me.Label_OP_Format.Text = "Format:"
        '
        'Panel_MP3
        '
        Me.Panel_MP3.Controls.Add(Me.CheckBox_MP3_ErrorProtection)
        Me.Panel_MP3.Controls.Add(Me.CheckBox_MP3_NonOriginal)
        Me.Panel_MP3.Controls.Add(Me.CheckBox_MP3_Copyright)
        Me.Panel_MP3.Controls.Add(Me.CheckBox_MP3_DownmixMono)
        Me.Panel_MP3.Controls.Add(Me.Label_MP3_Stereo)
        Me.Panel_MP3.Controls.Add(Me.ComboBox_MP3_Stereo)
        Me.Panel_MP3.Controls.Add(Me.Label_MP3_Frequenzy)
        Me.Panel_MP3.Controls.Add(Me.ComboBox_MP3_Frequenzy)
        Me.Panel_MP3.Controls.Add(Me.Label_MP3_Quality)
        Me.Panel_MP3.Controls.Add(Me.ComboBox_MP3_Quality)
        Me.Panel_MP3.Controls.Add(Me.Label_MP3_Bitrate)
        Me.Panel_MP3.Controls.Add(Me.ComboBox_MP3_Bitrate)
        Me.Panel_MP3.Controls.Add(Me.Label_MP3_Mode)
        Me.Panel_MP3.Controls.Add(Me.ComboBox_MP3_Mode)
        Me.Panel_MP3.Location = New System.Drawing.Point(127, 23)
        Me.Panel_MP3.Name = "Panel_MP3"
        Me.Panel_MP3.Size = New System.Drawing.Size(424, 104)
        Me.Panel_MP3.TabIndex = 15
        Me.Panel_MP3.Visible = False
        '
        'CheckBox_MP3_ErrorProtection
        '
        Me.CheckBox_MP3_ErrorProtection.AutoSize = True
        Me.CheckBox_MP3_ErrorProtection.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CheckBox_MP3_ErrorProtection.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox_MP3_ErrorProtection.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox_MP3_ErrorProtection.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckBox_MP3_ErrorProtection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_MP3_ErrorProtection.Location = New System.Drawing.Point(248, 40)
        Me.CheckBox_MP3_ErrorProtection.Name = "CheckBox_MP3_ErrorProtection"
        Me.CheckBox_MP3_ErrorProtection.Size = New System.Drawing.Size(154, 17)
        Me.CheckBox_MP3_ErrorProtection.TabIndex = 28
        Me.CheckBox_MP3_ErrorProtection.Text = "Error Protection (checksum)"
        Me.CheckBox_MP3_ErrorProtection.UseVisualStyleBackColor = True
        '
        'CheckBox_MP3_NonOriginal
        '
        Me.CheckBox_MP3_NonOriginal.AutoSize = True
        Me.CheckBox_MP3_NonOriginal.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CheckBox_MP3_NonOriginal.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox_MP3_NonOriginal.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox_MP3_NonOriginal.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckBox_MP3_NonOriginal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_MP3_NonOriginal.Location = New System.Drawing.Point(248, 16)
        Me.CheckBox_MP3_NonOriginal.Name = "CheckBox_MP3_NonOriginal"
        Me.CheckBox_MP3_NonOriginal.Size = New System.Drawing.Size(120, 17)
        Me.CheckBox_MP3_NonOriginal.TabIndex = 27
        Me.CheckBox_MP3_NonOriginal.Text = "Mark as non-Original"
        Me.CheckBox_MP3_NonOriginal.UseVisualStyleBackColor = True
        '
        'CheckBox_MP3_Copyright
        '
        Me.CheckBox_MP3_Copyright.AutoSize = True
        Me.CheckBox_MP3_Copyright.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CheckBox_MP3_Copyright.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox_MP3_Copyright.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox_MP3_Copyright.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckBox_MP3_Copyright.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_MP3_Copyright.Location = New System.Drawing.Point(248, 0)
        Me.CheckBox_MP3_Copyright.Name = "CheckBox_MP3_Copyright"
        Me.CheckBox_MP3_Copyright.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox_MP3_Copyright.TabIndex = 26
        Me.CheckBox_MP3_Copyright.Text = "Mark as Copyright"
        Me.CheckBox_MP3_Copyright.UseVisualStyleBackColor = True
        '
        'CheckBox_MP3_DownmixMono
        '
        Me.CheckBox_MP3_DownmixMono.AutoSize = True
        Me.CheckBox_MP3_DownmixMono.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CheckBox_MP3_DownmixMono.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox_MP3_DownmixMono.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox_MP3_DownmixMono.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckBox_MP3_DownmixMono.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_MP3_DownmixMono.Location = New System.Drawing.Point(248, 64)
        Me.CheckBox_MP3_DownmixMono.Name = "CheckBox_MP3_DownmixMono"
        Me.CheckBox_MP3_DownmixMono.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox_MP3_DownmixMono.TabIndex = 25
        Me.CheckBox_MP3_DownmixMono.Text = "Downmix to Mono"
        Me.CheckBox_MP3_DownmixMono.UseVisualStyleBackColor = True
        '
        'Label_MP3_Stereo
        '
        Me.Label_MP3_Stereo.BackColor = System.Drawing.Color.DarkGray
        Me.Label_MP3_Stereo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MP3_Stereo.Location = New System.Drawing.Point(120, 48)
        Me.Label_MP3_Stereo.Name = "Label_MP3_Stereo"
        Me.Label_MP3_Stereo.Size = New System.Drawing.Size(112, 16)
        Me.Label_MP3_Stereo.TabIndex = 24
        Me.Label_MP3_Stereo.Text = "Stereo:"
        '
        'ComboBox_MP3_Stereo
        '
        Me.ComboBox_MP3_Stereo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_MP3_Stereo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_MP3_Stereo.FormattingEnabled = True
        Me.ComboBox_MP3_Stereo.Items.AddRange(New Object() {"Joint", "LR", "MS", "Dual-Mono"})
        Me.ComboBox_MP3_Stereo.Location = New System.Drawing.Point(120, 64)
        Me.ComboBox_MP3_Stereo.Name = "ComboBox_MP3_Stereo"
        Me.ComboBox_MP3_Stereo.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_MP3_Stereo.TabIndex = 23
        '
        'Label_MP3_Frequenzy
        '
        Me.Label_MP3_Frequenzy.BackColor = System.Drawing.Color.DarkGray
        Me.Label_MP3_Frequenzy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MP3_Frequenzy.Location = New System.Drawing.Point(0, 48)
        Me.Label_MP3_Frequenzy.Name = "Label_MP3_Frequenzy"
        Me.Label_MP3_Frequenzy.Size = New System.Drawing.Size(112, 16)
        Me.Label_MP3_Frequenzy.TabIndex = 22
        Me.Label_MP3_Frequenzy.Text = "Frequenzy:"
        '
        'ComboBox_MP3_Frequenzy
        '
        Me.ComboBox_MP3_Frequenzy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_MP3_Frequenzy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_MP3_Frequenzy.FormattingEnabled = True
        Me.ComboBox_MP3_Frequenzy.Items.AddRange(New Object() {"32,000 Hz", "44,100 Hz", "48,000 Hz"})
        Me.ComboBox_MP3_Frequenzy.Location = New System.Drawing.Point(0, 64)
        Me.ComboBox_MP3_Frequenzy.Name = "ComboBox_MP3_Frequenzy"
        Me.ComboBox_MP3_Frequenzy.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_MP3_Frequenzy.TabIndex = 21
        '
        'Label_MP3_Quality
        '
        Me.Label_MP3_Quality.BackColor = System.Drawing.Color.DarkGray
        Me.Label_MP3_Quality.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MP3_Quality.Location = New System.Drawing.Point(120, 0)
        Me.Label_MP3_Quality.Name = "Label_MP3_Quality"
        Me.Label_MP3_Quality.Size = New System.Drawing.Size(112, 16)
        Me.Label_MP3_Quality.TabIndex = 20
        Me.Label_MP3_Quality.Text = "Quality:"
        Me.Label_MP3_Quality.Visible = False
        '
        'ComboBox_MP3_Quality
        '
        Me.ComboBox_MP3_Quality.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_MP3_Quality.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_MP3_Quality.FormattingEnabled = True
        Me.ComboBox_MP3_Quality.Items.AddRange(New Object() {"0 (best)", "1", "2", "3", "4 (normal)", "5", "6", "7", "8", "9 (worse)"})
        Me.ComboBox_MP3_Quality.Location = New System.Drawing.Point(120, 16)
        Me.ComboBox_MP3_Quality.Name = "ComboBox_MP3_Quality"
        Me.ComboBox_MP3_Quality.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_MP3_Quality.TabIndex = 19
        Me.ComboBox_MP3_Quality.Visible = False
        '
        'Label_MP3_Bitrate
        '
        Me.Label_MP3_Bitrate.BackColor = System.Drawing.Color.DarkGray
        Me.Label_MP3_Bitrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MP3_Bitrate.Location = New System.Drawing.Point(120, 0)
        Me.Label_MP3_Bitrate.Name = "Label_MP3_Bitrate"
        Me.Label_MP3_Bitrate.Size = New System.Drawing.Size(112, 16)
        Me.Label_MP3_Bitrate.TabIndex = 18
        Me.Label_MP3_Bitrate.Text = "Bitrate:"
        Me.Label_MP3_Bitrate.Visible = False
        '
        'ComboBox_MP3_Bitrate
        '
        Me.ComboBox_MP3_Bitrate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_MP3_Bitrate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_MP3_Bitrate.FormattingEnabled = True
        Me.ComboBox_MP3_Bitrate.Items.AddRange(New Object() {"96", "112", "128", "160", "192", "224", "256", "320"})
        Me.ComboBox_MP3_Bitrate.Location = New System.Drawing.Point(120, 16)
        Me.ComboBox_MP3_Bitrate.Name = "ComboBox_MP3_Bitrate"
        Me.ComboBox_MP3_Bitrate.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_MP3_Bitrate.TabIndex = 17
        Me.ComboBox_MP3_Bitrate.Visible = False
        '
        'Label_MP3_Mode
        '
        Me.Label_MP3_Mode.BackColor = System.Drawing.Color.DarkGray
        Me.Label_MP3_Mode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MP3_Mode.Location = New System.Drawing.Point(0, 0)
        Me.Label_MP3_Mode.Name = "Label_MP3_Mode"
        Me.Label_MP3_Mode.Size = New System.Drawing.Size(112, 16)
        Me.Label_MP3_Mode.TabIndex = 16
        Me.Label_MP3_Mode.Text = "Mode:"
        '
        'ComboBox_MP3_Mode
        '
        Me.ComboBox_MP3_Mode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_MP3_Mode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_MP3_Mode.FormattingEnabled = True
        Me.ComboBox_MP3_Mode.Items.AddRange(New Object() {"CBR (constant)", "ABR (average)", "VBR (variable)"})
        Me.ComboBox_MP3_Mode.Location = New System.Drawing.Point(0, 16)
        Me.ComboBox_MP3_Mode.Name = "ComboBox_MP3_Mode"
        Me.ComboBox_MP3_Mode.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_MP3_Mode.TabIndex = 15
        '
        'Button_StartEncode
        '
        Me.Button_StartEncode.BackColor = System.Drawing.Color.LightGray
        Me.Button_StartEncode.Enabled = False
        Me.Button_StartEncode.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button_StartEncode.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_StartEncode.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button_StartEncode.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_StartEncode.Location = New System.Drawing.Point(464, 196)
        Me.Button_StartEncode.Name = "Button_StartEncode"
        Me.Button_StartEncode.Size = New System.Drawing.Size(104, 24)
        Me.Button_StartEncode.TabIndex = 17
        Me.Button_StartEncode.Text = "Start Encode"
        Me.Button_StartEncode.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "wav-files|*.wav|mp3-files|*.mp3|ogg-files|*.ogg|mpc-files|*.mpc"
        Me.OpenFileDialog1.Multiselect = True
        '
        'Panel_MPC
        '
        Me.Panel_MPC.Controls.Add(Me.Label_MPC_Quality)
        Me.Panel_MPC.Controls.Add(Me.ComboBox_MPC_Quality)
        Me.Panel_MPC.Location = New System.Drawing.Point(127, 23)
        Me.Panel_MPC.Name = "Panel_MPC"
        Me.Panel_MPC.Size = New System.Drawing.Size(424, 104)
        Me.Panel_MPC.TabIndex = 18
        Me.Panel_MPC.Visible = False
        '
        'Label_MPC_Quality
        '
        Me.Label_MPC_Quality.BackColor = System.Drawing.Color.DarkGray
        Me.Label_MPC_Quality.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MPC_Quality.Location = New System.Drawing.Point(120, 0)
        Me.Label_MPC_Quality.Name = "Label_MPC_Quality"
        Me.Label_MPC_Quality.Size = New System.Drawing.Size(112, 16)
        Me.Label_MPC_Quality.TabIndex = 22
        Me.Label_MPC_Quality.Text = "Quality:"
        '
        'ComboBox_MPC_Quality
        '
        Me.ComboBox_MPC_Quality.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_MPC_Quality.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_MPC_Quality.FormattingEnabled = True
        Me.ComboBox_MPC_Quality.Items.AddRange(New Object() {"3 (low)", "4", "5 (normal)", "6", "7 (best)"})
        Me.ComboBox_MPC_Quality.Location = New System.Drawing.Point(120, 16)
        Me.ComboBox_MPC_Quality.Name = "ComboBox_MPC_Quality"
        Me.ComboBox_MPC_Quality.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_MPC_Quality.TabIndex = 21
        '
        'Panel_Ogg
        '
        Me.Panel_Ogg.Controls.Add(Me.CheckBox_Ogg_Managed)
        Me.Panel_Ogg.Controls.Add(Me.CheckBox_Ogg_DownmixMono)
        Me.Panel_Ogg.Controls.Add(Me.Label_Ogg_Frequenzy)
        Me.Panel_Ogg.Controls.Add(Me.ComboBox_Ogg_Frequenzy)
        Me.Panel_Ogg.Controls.Add(Me.Label_Ogg_Quality)
        Me.Panel_Ogg.Controls.Add(Me.ComboBox_Ogg_Quality)
        Me.Panel_Ogg.Controls.Add(Me.Label_Ogg_Bitrate)
        Me.Panel_Ogg.Controls.Add(Me.ComboBox_Ogg_Bitrate)
        Me.Panel_Ogg.Controls.Add(Me.Label_Ogg_Mode)
        Me.Panel_Ogg.Controls.Add(Me.ComboBox_Ogg_Mode)
        Me.Panel_Ogg.Location = New System.Drawing.Point(127, 23)
        Me.Panel_Ogg.Name = "Panel_Ogg"
        Me.Panel_Ogg.Size = New System.Drawing.Size(424, 104)
        Me.Panel_Ogg.TabIndex = 19
        Me.Panel_Ogg.Visible = False
        '
        'CheckBox_Ogg_Managed
        '
        Me.CheckBox_Ogg_Managed.AutoSize = True
        Me.CheckBox_Ogg_Managed.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CheckBox_Ogg_Managed.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox_Ogg_Managed.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox_Ogg_Managed.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckBox_Ogg_Managed.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_Ogg_Managed.Location = New System.Drawing.Point(248, 0)
        Me.CheckBox_Ogg_Managed.Name = "CheckBox_Ogg_Managed"
        Me.CheckBox_Ogg_Managed.Size = New System.Drawing.Size(152, 17)
        Me.CheckBox_Ogg_Managed.TabIndex = 38
        Me.CheckBox_Ogg_Managed.Text = "Bitrate management engine"
        Me.CheckBox_Ogg_Managed.UseVisualStyleBackColor = True
        '
        'CheckBox_Ogg_DownmixMono
        '
        Me.CheckBox_Ogg_DownmixMono.AutoSize = True
        Me.CheckBox_Ogg_DownmixMono.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.CheckBox_Ogg_DownmixMono.FlatAppearance.CheckedBackColor = System.Drawing.Color.White
        Me.CheckBox_Ogg_DownmixMono.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox_Ogg_DownmixMono.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckBox_Ogg_DownmixMono.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_Ogg_DownmixMono.Location = New System.Drawing.Point(248, 24)
        Me.CheckBox_Ogg_DownmixMono.Name = "CheckBox_Ogg_DownmixMono"
        Me.CheckBox_Ogg_DownmixMono.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox_Ogg_DownmixMono.TabIndex = 37
        Me.CheckBox_Ogg_DownmixMono.Text = "Downmix to Mono"
        Me.CheckBox_Ogg_DownmixMono.UseVisualStyleBackColor = True
        '
        'Label_Ogg_Frequenzy
        '
        Me.Label_Ogg_Frequenzy.BackColor = System.Drawing.Color.DarkGray
        Me.Label_Ogg_Frequenzy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Ogg_Frequenzy.Location = New System.Drawing.Point(0, 48)
        Me.Label_Ogg_Frequenzy.Name = "Label_Ogg_Frequenzy"
        Me.Label_Ogg_Frequenzy.Size = New System.Drawing.Size(112, 16)
        Me.Label_Ogg_Frequenzy.TabIndex = 36
        Me.Label_Ogg_Frequenzy.Text = "Frequenzy:"
        '
        'ComboBox_Ogg_Frequenzy
        '
        Me.ComboBox_Ogg_Frequenzy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Ogg_Frequenzy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Ogg_Frequenzy.FormattingEnabled = True
        Me.ComboBox_Ogg_Frequenzy.Items.AddRange(New Object() {"22,050 Hz", "44,100 Hz", "48,000 Hz"})
        Me.ComboBox_Ogg_Frequenzy.Location = New System.Drawing.Point(0, 64)
        Me.ComboBox_Ogg_Frequenzy.Name = "ComboBox_Ogg_Frequenzy"
        Me.ComboBox_Ogg_Frequenzy.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_Ogg_Frequenzy.TabIndex = 35
        '
        'Label_Ogg_Quality
        '
        Me.Label_Ogg_Quality.BackColor = System.Drawing.Color.DarkGray
        Me.Label_Ogg_Quality.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Ogg_Quality.Location = New System.Drawing.Point(120, 0)
        Me.Label_Ogg_Quality.Name = "Label_Ogg_Quality"
        Me.Label_Ogg_Quality.Size = New System.Drawing.Size(112, 16)
        Me.Label_Ogg_Quality.TabIndex = 34
        Me.Label_Ogg_Quality.Text = "Quality:"
        Me.Label_Ogg_Quality.Visible = False
        '
        'ComboBox_Ogg_Quality
        '
        Me.ComboBox_Ogg_Quality.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Ogg_Quality.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Ogg_Quality.FormattingEnabled = True
        Me.ComboBox_Ogg_Quality.Items.AddRange(New Object() {"-1 (worse)", "0", "1", "2", "3 (normal)", "4", "5", "6", "7", "8", "9", "10 (best)"})
        Me.ComboBox_Ogg_Quality.Location = New System.Drawing.Point(120, 16)
        Me.ComboBox_Ogg_Quality.Name = "ComboBox_Ogg_Quality"
        Me.ComboBox_Ogg_Quality.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_Ogg_Quality.TabIndex = 33
        Me.ComboBox_Ogg_Quality.Visible = False
        '
        'Label_Ogg_Bitrate
        '
        Me.Label_Ogg_Bitrate.BackColor = System.Drawing.Color.DarkGray
        Me.Label_Ogg_Bitrate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Ogg_Bitrate.Location = New System.Drawing.Point(120, 0)
        Me.Label_Ogg_Bitrate.Name = "Label_Ogg_Bitrate"
        Me.Label_Ogg_Bitrate.Size = New System.Drawing.Size(112, 16)
        Me.Label_Ogg_Bitrate.TabIndex = 32
        Me.Label_Ogg_Bitrate.Text = "Bitrate:"
        Me.Label_Ogg_Bitrate.Visible = False
        '
        'ComboBox_Ogg_Bitrate
        '
        Me.ComboBox_Ogg_Bitrate.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Ogg_Bitrate.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Ogg_Bitrate.FormattingEnabled = True
        Me.ComboBox_Ogg_Bitrate.Items.AddRange(New Object() {"64", "80", "96", "112", "128", "160", "192", "240", "256", "350", "450"})
        Me.ComboBox_Ogg_Bitrate.Location = New System.Drawing.Point(120, 16)
        Me.ComboBox_Ogg_Bitrate.Name = "ComboBox_Ogg_Bitrate"
        Me.ComboBox_Ogg_Bitrate.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_Ogg_Bitrate.TabIndex = 31
        Me.ComboBox_Ogg_Bitrate.Visible = False
        '
        'Label_Ogg_Mode
        '
        Me.Label_Ogg_Mode.BackColor = System.Drawing.Color.DarkGray
        Me.Label_Ogg_Mode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Ogg_Mode.Location = New System.Drawing.Point(0, 0)
        Me.Label_Ogg_Mode.Name = "Label_Ogg_Mode"
        Me.Label_Ogg_Mode.Size = New System.Drawing.Size(112, 16)
        Me.Label_Ogg_Mode.TabIndex = 30
        Me.Label_Ogg_Mode.Text = "Mode:"
        '
        'ComboBox_Ogg_Mode
        '
        Me.ComboBox_Ogg_Mode.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboBox_Ogg_Mode.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboBox_Ogg_Mode.FormattingEnabled = True
        Me.ComboBox_Ogg_Mode.Items.AddRange(New Object() {"ABR (average)", "VBR (variable)"})
        Me.ComboBox_Ogg_Mode.Location = New System.Drawing.Point(0, 16)
        Me.ComboBox_Ogg_Mode.Name = "ComboBox_Ogg_Mode"
        Me.ComboBox_Ogg_Mode.Size = New System.Drawing.Size(112, 21)
        Me.ComboBox_Ogg_Mode.TabIndex = 29
        '
        'Panel_Info
        '
        Me.Panel_Info.BackColor = System.Drawing.Color.White
        Me.Panel_Info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Info.Controls.Add(Me.Panel_Info_Now)
        Me.Panel_Info.Controls.Add(Me.Label_Info_Caption)
        Me.Panel_Info.Location = New System.Drawing.Point(8, 288)
        Me.Panel_Info.Name = "Panel_Info"
        Me.Panel_Info.Size = New System.Drawing.Size(560, 136)
        Me.Panel_Info.TabIndex = 20
        Me.Panel_Info.Visible = False
        '
        'Panel_Info_Now
        '
        Me.Panel_Info_Now.BackColor = System.Drawing.Color.White
        Me.Panel_Info_Now.Controls.Add(Me.Label_Info_Now_Explain)
        Me.Panel_Info_Now.Controls.Add(Me.Label_Info_Now_Info)
        Me.Panel_Info_Now.Controls.Add(Me.Label_Info_Now_ToFile)
        Me.Panel_Info_Now.Controls.Add(Me.Label_Info_Now_To)
        Me.Panel_Info_Now.Controls.Add(Me.Label_Info_Now_FromFile)
        Me.Panel_Info_Now.Controls.Add(Me.Label_Info_Now_From)
        Me.Panel_Info_Now.Location = New System.Drawing.Point(7, 23)
        Me.Panel_Info_Now.Name = "Panel_Info_Now"
        Me.Panel_Info_Now.Size = New System.Drawing.Size(544, 97)
        Me.Panel_Info_Now.TabIndex = 21
        Me.Panel_Info_Now.Visible = False
        '
        'Label_Info_Now_Explain
        '
        Me.Label_Info_Now_Explain.BackColor = System.Drawing.Color.PaleGreen
        Me.Label_Info_Now_Explain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Info_Now_Explain.Location = New System.Drawing.Point(0, 75)
        Me.Label_Info_Now_Explain.Name = "Label_Info_Now_Explain"
        Me.Label_Info_Now_Explain.Size = New System.Drawing.Size(544, 16)
        Me.Label_Info_Now_Explain.TabIndex = 27
        Me.Label_Info_Now_Explain.Text = "Converting to PCM"
        '
        'Label_Info_Now_Info
        '
        Me.Label_Info_Now_Info.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Info_Now_Info.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Info_Now_Info.Location = New System.Drawing.Point(0, 60)
        Me.Label_Info_Now_Info.Name = "Label_Info_Now_Info"
        Me.Label_Info_Now_Info.Size = New System.Drawing.Size(544, 16)
        Me.Label_Info_Now_Info.TabIndex = 26
        Me.Label_Info_Now_Info.Text = "info"
        '
        'Label_Info_Now_ToFile
        '
        Me.Label_Info_Now_ToFile.BackColor = System.Drawing.Color.LightCyan
        Me.Label_Info_Now_ToFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Info_Now_ToFile.Location = New System.Drawing.Point(0, 45)
        Me.Label_Info_Now_ToFile.Name = "Label_Info_Now_ToFile"
        Me.Label_Info_Now_ToFile.Size = New System.Drawing.Size(544, 16)
        Me.Label_Info_Now_ToFile.TabIndex = 25
        Me.Label_Info_Now_ToFile.Text = "D:\Folder\Filename.ext"
        '
        'Label_Info_Now_To
        '
        Me.Label_Info_Now_To.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Info_Now_To.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Info_Now_To.Location = New System.Drawing.Point(0, 30)
        Me.Label_Info_Now_To.Name = "Label_Info_Now_To"
        Me.Label_Info_Now_To.Size = New System.Drawing.Size(544, 16)
        Me.Label_Info_Now_To.TabIndex = 24
        Me.Label_Info_Now_To.Text = "to"
        '
        'Label_Info_Now_FromFile
        '
        Me.Label_Info_Now_FromFile.BackColor = System.Drawing.Color.LightCyan
        Me.Label_Info_Now_FromFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Info_Now_FromFile.Location = New System.Drawing.Point(0, 15)
        Me.Label_Info_Now_FromFile.Name = "Label_Info_Now_FromFile"
        Me.Label_Info_Now_FromFile.Size = New System.Drawing.Size(544, 16)
        Me.Label_Info_Now_FromFile.TabIndex = 23
        Me.Label_Info_Now_FromFile.Text = "C:\Folder\Filename.ext"
        '
        'Label_Info_Now_From
        '
        Me.Label_Info_Now_From.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_Info_Now_From.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Info_Now_From.Location = New System.Drawing.Point(0, 0)
        Me.Label_Info_Now_From.Name = "Label_Info_Now_From"
        Me.Label_Info_Now_From.Size = New System.Drawing.Size(544, 16)
        Me.Label_Info_Now_From.TabIndex = 22
        Me.Label_Info_Now_From.Text = "from"
        '
        'Label_Info_Caption
        '
        Me.Label_Info_Caption.BackColor = System.Drawing.Color.DarkGray
        Me.Label_Info_Caption.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Info_Caption.Location = New System.Drawing.Point(-1, -1)
        Me.Label_Info_Caption.Name = "Label_Info_Caption"
        Me.Label_Info_Caption.Size = New System.Drawing.Size(560, 16)
        Me.Label_Info_Caption.TabIndex = 21
        Me.Label_Info_Caption.Text = "Encode Info:"
        '
        'Panel_Output_Options
        '
        Me.Panel_Output_Options.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Output_Options.Controls.Add(Me.Label_Output_Options)
        Me.Panel_Output_Options.Controls.Add(Me.Panel_Ogg)
        Me.Panel_Output_Options.Controls.Add(Me.ComboBox_OP_Format)
        Me.Panel_Output_Options.Controls.Add(Me.Panel_MPC)
        Me.Panel_Output_Options.Controls.Add(Me.Label_OP_Format)
        Me.Panel_Output_Options.Controls.Add(Me.Panel_MP3)
        Me.Panel_Output_Options.Location = New System.Drawing.Point(8, 288)
        Me.Panel_Output_Options.Name = "Panel_Output_Options"
        Me.Panel_Output_Options.Size = New System.Drawing.Size(560, 136)
        Me.Panel_Output_Options.TabIndex = 21
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(577, 433)
        Me.Controls.Add(Me.Button_StartEncode)
        Me.Controls.Add(Me.Button_Output_GetFolder)
        Me.Controls.Add(Me.TextBox_OutputFolder)
        Me.Controls.Add(Me.Label_Output_Folder)
        Me.Controls.Add(Me.Label_Seperator_01)
        Me.Controls.Add(Me.Button_Input_EraseSelected)
        Me.Controls.Add(Me.Button_Input_EraseList)
        Me.Controls.Add(Me.Button_Input_GetFolder)
        Me.Controls.Add(Me.Button_Input_GetFiles)
        Me.Controls.Add(Me.Label_Input_Caption)
        Me.Controls.Add(Me.ListBox_InputFiles)
        Me.Controls.Add(Me.Panel_Output_Options)
        Me.Controls.Add(Me.Panel_Info)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "elveNix"
        Me.Panel_MP3.ResumeLayout(False)
        Me.Panel_MP3.PerformLayout()
        Me.Panel_MPC.ResumeLayout(False)
        Me.Panel_Ogg.ResumeLayout(False)
        Me.Panel_Ogg.PerformLayout()
        Me.Panel_Info.ResumeLayout(False)
        Me.Panel_Info_Now.ResumeLayout(False)
        Me.Panel_Output_Options.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox_InputFiles As System.Windows.Forms.ListBox
    Friend WithEvents Label_Input_Caption As System.Windows.Forms.Label
    Friend WithEvents Button_Input_GetFiles As System.Windows.Forms.Button
    Friend WithEvents Button_Input_GetFolder As System.Windows.Forms.Button
    Friend WithEvents Button_Input_EraseList As System.Windows.Forms.Button
    Friend WithEvents Button_Input_EraseSelected As System.Windows.Forms.Button
    Friend WithEvents Label_Seperator_01 As System.Windows.Forms.Label
    Friend WithEvents Label_Output_Folder As System.Windows.Forms.Label
    Friend WithEvents TextBox_OutputFolder As System.Windows.Forms.TextBox
    Friend WithEvents Label_Output_Options As System.Windows.Forms.Label
    Friend WithEvents Button_Output_GetFolder As System.Windows.Forms.Button
    Friend WithEvents ComboBox_OP_Format As System.Windows.Forms.ComboBox
    Friend WithEvents Label_OP_Format As System.Windows.Forms.Label
    Friend WithEvents Panel_MP3 As System.Windows.Forms.Panel
    Friend WithEvents Label_MP3_Mode As System.Windows.Forms.Label
    Friend WithEvents ComboBox_MP3_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents Label_MP3_Bitrate As System.Windows.Forms.Label
    Friend WithEvents ComboBox_MP3_Bitrate As System.Windows.Forms.ComboBox
    Friend WithEvents Label_MP3_Quality As System.Windows.Forms.Label
    Friend WithEvents ComboBox_MP3_Quality As System.Windows.Forms.ComboBox
    Friend WithEvents Label_MP3_Stereo As System.Windows.Forms.Label
    Friend WithEvents ComboBox_MP3_Stereo As System.Windows.Forms.ComboBox
    Friend WithEvents Label_MP3_Frequenzy As System.Windows.Forms.Label
    Friend WithEvents ComboBox_MP3_Frequenzy As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_MP3_DownmixMono As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_MP3_ErrorProtection As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_MP3_NonOriginal As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_MP3_Copyright As System.Windows.Forms.CheckBox
    Friend WithEvents Button_StartEncode As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Panel_MPC As System.Windows.Forms.Panel
    Friend WithEvents Label_MPC_Quality As System.Windows.Forms.Label
    Friend WithEvents ComboBox_MPC_Quality As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_Ogg As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_Ogg_Managed As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Ogg_DownmixMono As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Ogg_Frequenzy As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Ogg_Frequenzy As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Ogg_Bitrate As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Ogg_Bitrate As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Ogg_Mode As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Ogg_Mode As System.Windows.Forms.ComboBox
    Friend WithEvents Label_Ogg_Quality As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Ogg_Quality As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_Info As System.Windows.Forms.Panel
    Friend WithEvents Label_Info_Caption As System.Windows.Forms.Label
    Friend WithEvents Panel_Info_Now As System.Windows.Forms.Panel
    Friend WithEvents Label_Info_Now_From As System.Windows.Forms.Label
    Friend WithEvents Label_Info_Now_Explain As System.Windows.Forms.Label
    Friend WithEvents Label_Info_Now_Info As System.Windows.Forms.Label
    Friend WithEvents Label_Info_Now_ToFile As System.Windows.Forms.Label
    Friend WithEvents Label_Info_Now_To As System.Windows.Forms.Label
    Friend WithEvents Label_Info_Now_FromFile As System.Windows.Forms.Label
    Friend WithEvents Panel_Output_Options As System.Windows.Forms.Panel

End Class
