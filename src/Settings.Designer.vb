<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Settings
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.StatesCountiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.StatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LocationsDataSet = New StormWarn.LocationsDataSet
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.StatesZonesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.StatesTableAdapter = New StormWarn.LocationsDataSetTableAdapters.StatesTableAdapter
        Me.CountiesTableAdapter = New StormWarn.LocationsDataSetTableAdapters.CountiesTableAdapter
        Me.ZonesTableAdapter = New StormWarn.LocationsDataSetTableAdapters.ZonesTableAdapter
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.EventDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DisplayAlertDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AlertEventsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlertEventsTableAdapter = New StormWarn.LocationsDataSetTableAdapters.AlertEventsTableAdapter
        Me.Button2 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.State = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CountyDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WarnDataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.StatesCountiesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.CountiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.StatesCountiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationsDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesZonesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlertEventsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatesCountiesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.CountiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(26, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Scroll Speed"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(272, 70)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Fade"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(423, 326)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(202, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Scroll Location"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(9, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(71, 13)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Update every"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(136, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 13)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "minute(s)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(17, 245)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(145, 13)
        Me.Label13.TabIndex = 26
        Me.Label13.Text = "Select Nearest Radar Station"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'StatesCountiesBindingSource
        '
        Me.StatesCountiesBindingSource.DataSource = Me.StatesBindingSource
        Me.StatesCountiesBindingSource.DataMember = "StatesCounties"
        '
        'StatesBindingSource
        '
        Me.StatesBindingSource.DataMember = "States"
        Me.StatesBindingSource.DataSource = Me.LocationsDataSet
        '
        'LocationsDataSet
        '
        Me.LocationsDataSet.DataSetName = "LocationsDataSet"
        Me.LocationsDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ComboBox4
        '
        Me.ComboBox4.DataSource = Me.StatesZonesBindingSource
        Me.ComboBox4.DisplayMember = "Zone"
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(168, 215)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(305, 21)
        Me.ComboBox4.TabIndex = 31
        Me.ComboBox4.ValueMember = "ZoneNum"
        '
        'StatesZonesBindingSource
        '
        Me.StatesZonesBindingSource.DataSource = Me.StatesBindingSource
        Me.StatesZonesBindingSource.DataMember = "StatesZones"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = Global.StormWarn.My.MySettings.Default.StartWithWindows
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.StormWarn.My.MySettings.Default, "StartwithWindows", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox2.Location = New System.Drawing.Point(68, 47)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox2.TabIndex = 29
        Me.CheckBox2.Text = "Start with Windows"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.StormWarn.My.MySettings.Default, "RadarLoc", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"AK, Anchorage/Kenei,ahg", "AK, Middleton Islands,aih", "AL, Carrville/Maxwell AFB,mxx", "AL, Ft. Rucker,eox", "AL, Mobile,mob", "AL, N.E./Hytop,htx", "AL, Shelby County AP/Birmingham,bmx", "AR, Little Rock,lzk", "AR, Western Arkansas/Ft. Smith,srx", "AZ, Flagstaff,fsx", "AZ, Tucson,emx", "AZ, Williams AFB/Phoenix,iwa", "AZ, Yuma,yux", "CA, Beale AFB,bbx", "CA, Edwards AFB,eyx", "CA, Eureka,bhx", "CA, Hanford AP/San Joaquin Valley,hnx", "CA, McClellan AFB/Sacremento,dax", "CA, Mt Umunhum/San Francisco,mux", "CA, San Diego,nkx", "CA, Santa Ana Mountains/March AFB,sox", "CA, Sulphur Mtn/Los Angeles,vtx", "CA, Vandenberg AFB,vbx", "CO, Front Range AP/Denver,ftg", "CO, Grand Junction,gjx", "CO, Pueblo,pux", "DC, Sterling, VA/Washingtonlwx", "DE, Dover AFB,dox", "FL, Jacksonville,jax", "FL, Key West,byx", "FL, Melbourne,mlb", "FL, Miami,amx", "FL, Red Bay/Eglin AFB,evx", "FL, Ruskin/Tampa Bay,tbw", "FL, Tallahassee,tlh", "GA, Moody AFB,vax", "GA, Peach Tree City/Atlanta,ffc", "GA, Robins AFB,jgx", "HI, Kohala,hkm", "HI, Molokai,hmo", "HI, South Hawaii,hwa", "HI, South Kauai,hki", "IA, Acorn Valley/Des Moines,dmx", "IA, Davenport/Quad Cities,dvn", "ID, Boise,cbx", "ID, Pocatello/Idaho falls,sfx", "IL, Central (Springfield),ilx", "IL, Chicago,lot", "IN, Indianapolis,ind", "IN, Webster,iwx", "KS, Dodge City,ddc", "KS, Goodland,gld", "KS, Wabaunsee County/Topeka,twx", "KS, Wichita,ict", "KY, Ft Knox Mil Res/Louisville,lvx", "KY, Ft. Campbell,hpx", "KY, Jackson,jkl", "KY, Paducah,pah", "LA, Ft Polk,poe", "LA, Lake Charles,lch", "LA, Shreveport,shv", "LA, Slidell AP/New Orleans,lix", "MA, Taunton/Boston,box", "ME, Caribou (Loring AFB),cbw", "ME, Gray/Portland,gyx", "MI, Alpena/Gaylord,apx", "MI, Grand Rapids/Muskegon,grr", "MI, Marquette,mqt", "MI, Pontiac/Detroit,dtx", "MN, Chanhassen Township/Minn-St.P,mpx", "MN, Duluth,dlh", "MO, Pleasant Hill/KC,eax", "MO, Springfield,sgf", "MO, St Charles City/St Louis,lsx", "MS, Columbus AFB,gwx", "MS, Jackson/Brandon,dgx", "MT, Billings,blx", "MT, Glasgow,ggw", "MT, Great Falls,tfx", "MT, Pt Six Mtn/Missoula,msx", "NC, Newport/Morehead City,mhx", "NC, Shallotte/Wilmington,ltx", "NC, Triple West AP/Raleigh-Durham,rax", "ND, Bismarck,bis", "ND, Fargo,mvx", "ND, Minot AFB,mbx", "NE, Grand Island,uex", "NE, North Platte,lnx", "NE, Omaha,oax", "NM, Field Village/Cannon AFB,fdx", "NM, Holloman AFB,hdx", "NM, La Mesita Negra/Albuquerque,abx", "NV, Elko,lrx", "NV, Las Vegas,esc", "NV, Virginia Peak/Reno,rgx", "NY, Binghamton,bgm", "NY, Brookhaven/New York City,okx", "NY, Buffalo,buf", "NY, East Berne/Albany,enx", "NY, Ft Drum AFB/Montague,tyx", "OH, Cleveland,cle", "OH, Wilmington/Cincinnati,iln", "OK, Frederick,fdr", "OK, Shreck Farm/Tulsa,inx", "OK, Twin Lakes/Oklahoma City,tlx", "OK, Vance AFB,vnx", "OR, Medford,max", "OR, Pendleton,pdt", "OR, Portland,rtx", "PA, Coraopolis/Pittsburgh,pbz", "PA, Fort Dix, NJ/Philadelphia,dix", "PA, Moshannon St Forest/State College,ccx", "PR, San Juan,jua", "SC, Charleston,clx", "SC, Columbia,cae", "SC, Greenville/Spartanburg (Greer),gsp", "SD, Aberdeen,abr", "SD, Rapid City,udx", "SD, Sioux Falls,fsd", "TN, Knoxville,mrx", "TN, Millington NAS/Memphis,nqa", "TN, Old Hickory Mt/Nashville,ohx", "TX, Amarillo,ama", "TX, Bracketville/Laughlin AFB,dfx", "TX, Brownsville,bro", "TX, Central Texas (Ft Hood),grk", "TX, Corpus Christi,crp", "TX, El Paso,epz", "TX, League City/Houston,hgx", "TX, Lubbock,lbb", "TX, Midland/Odessa,maf", "TX, Moran/Dyess AFB,dyx", "TX, New Braunfels AP/Austin-San Ant,ewx", "TX, San Angelo,sjt", "TX, Spinks AP/Dallas-Ft Worth,fws", "UT, Cedar City,icx", "UT, Promontory Pt/Salt Lake City,mtx", "VA, Roanoke,fcx", "VA, Wakefield/Norfolk-Richmond,akq", "VT, Burlington,cxx", "WA, Everett/Seattle-Tacoma,atx", "WA, Spokane,otx", "WI, Green Bay,grb", "WI, LaCrosse,arx", "WI, Sullivan Township/Milwaukee,mkx", "WV, Charleston,rlx", "WY, Cheyenne,cys", "WY, Riverton,riw"})
        Me.ComboBox2.Location = New System.Drawing.Point(168, 242)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(305, 21)
        Me.ComboBox2.TabIndex = 25
        Me.ComboBox2.Text = Global.StormWarn.My.MySettings.Default.RadarLoc
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = Global.StormWarn.My.MySettings.Default.Sound_Alarm
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.StormWarn.My.MySettings.Default, "Sound_Alarm", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox1.Location = New System.Drawing.Point(403, 24)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(86, 17)
        Me.CheckBox1.TabIndex = 24
        Me.CheckBox1.Text = "Sound Alarm"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Global.StormWarn.My.MySettings.Default, "Update_Frequency", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.NumericUpDown1.Location = New System.Drawing.Point(86, 21)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(44, 20)
        Me.NumericUpDown1.TabIndex = 21
        Me.NumericUpDown1.Value = Global.StormWarn.My.MySettings.Default.Update_Frequency
        '
        'ComboBox1
        '
        Me.ComboBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.StormWarn.My.MySettings.Default, "Scroll_Location", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Top", "Bottom"})
        Me.ComboBox1.Location = New System.Drawing.Point(285, 21)
        Me.ComboBox1.MaxDropDownItems = 2
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(81, 21)
        Me.ComboBox1.TabIndex = 19
        Me.ComboBox1.Text = Global.StormWarn.My.MySettings.Default.Scroll_Location
        '
        'TrackBar2
        '
        Me.TrackBar2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Global.StormWarn.My.MySettings.Default, "Opacity", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrackBar2.Location = New System.Drawing.Point(308, 70)
        Me.TrackBar2.Maximum = 100
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(138, 45)
        Me.TrackBar2.TabIndex = 8
        Me.TrackBar2.TickFrequency = 10
        Me.TrackBar2.Value = Global.StormWarn.My.MySettings.Default.Opacity
        '
        'TrackBar1
        '
        Me.TrackBar1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Global.StormWarn.My.MySettings.Default, "ScrollSpeed", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Location = New System.Drawing.Point(99, 70)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(138, 45)
        Me.TrackBar1.SmallChange = 5
        Me.TrackBar1.TabIndex = 7
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.Value = Global.StormWarn.My.MySettings.Default.ScrollSpeed
        '
        'ComboBox5
        '
        Me.ComboBox5.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.StatesBindingSource, "FIPS", True))
        Me.ComboBox5.DataSource = Me.StatesBindingSource
        Me.ComboBox5.DisplayMember = "State"
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Location = New System.Drawing.Point(168, 6)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(305, 21)
        Me.ComboBox5.TabIndex = 32
        Me.ComboBox5.ValueMember = "State"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(97, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 13)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "Select State"
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Location = New System.Drawing.Point(32, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 61)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Select Counties to monitor for warnings"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(59, 218)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 13)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Select Forcast Zone"
        '
        'StatesTableAdapter
        '
        Me.StatesTableAdapter.ClearBeforeFill = True
        '
        'CountiesTableAdapter
        '
        Me.CountiesTableAdapter.ClearBeforeFill = True
        '
        'ZonesTableAdapter
        '
        Me.ZonesTableAdapter.ClearBeforeFill = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(201, 202)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(89, 13)
        Me.LinkLabel1.TabIndex = 36
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Make a Donation"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(201, 227)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(85, 13)
        Me.LinkLabel2.TabIndex = 37
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Visit Home Page"
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = Global.StormWarn.My.MySettings.Default.SpeakWarnings
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Global.StormWarn.My.MySettings.Default, "SpeakWarnings", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CheckBox3.Location = New System.Drawing.Point(285, 48)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(105, 17)
        Me.CheckBox3.TabIndex = 38
        Me.CheckBox3.Text = "Speak Warnings"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.EventDataGridViewTextBoxColumn, Me.DisplayAlertDataGridViewCheckBoxColumn, Me.IDDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.AlertEventsBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(496, 263)
        Me.DataGridView1.TabIndex = 39
        '
        'EventDataGridViewTextBoxColumn
        '
        Me.EventDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.EventDataGridViewTextBoxColumn.DataPropertyName = "Event"
        Me.EventDataGridViewTextBoxColumn.HeaderText = "Event"
        Me.EventDataGridViewTextBoxColumn.Name = "EventDataGridViewTextBoxColumn"
        Me.EventDataGridViewTextBoxColumn.Width = 60
        '
        'DisplayAlertDataGridViewCheckBoxColumn
        '
        Me.DisplayAlertDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DisplayAlertDataGridViewCheckBoxColumn.DataPropertyName = "DisplayAlert"
        Me.DisplayAlertDataGridViewCheckBoxColumn.HeaderText = "DisplayAlert"
        Me.DisplayAlertDataGridViewCheckBoxColumn.Name = "DisplayAlertDataGridViewCheckBoxColumn"
        Me.DisplayAlertDataGridViewCheckBoxColumn.Width = 68
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        Me.IDDataGridViewTextBoxColumn.Visible = False
        '
        'AlertEventsBindingSource
        '
        Me.AlertEventsBindingSource.DataMember = "AlertEvents"
        Me.AlertEventsBindingSource.DataSource = Me.LocationsDataSet
        '
        'AlertEventsTableAdapter
        '
        Me.AlertEventsTableAdapter.ClearBeforeFill = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(205, 153)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 41
        Me.Button2.Text = "Test"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(510, 295)
        Me.TabControl1.TabIndex = 42
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.DataGridView2)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.ComboBox4)
        Me.TabPage1.Controls.Add(Me.ComboBox5)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(502, 269)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Location"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AutoGenerateColumns = False
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.State, Me.CountyDataGridViewTextBoxColumn1, Me.WarnDataGridViewCheckBoxColumn1})
        Me.DataGridView2.DataSource = Me.StatesCountiesBindingSource1
        Me.DataGridView2.Location = New System.Drawing.Point(168, 33)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(305, 176)
        Me.DataGridView2.TabIndex = 41
        '
        'State
        '
        Me.State.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.State.DataPropertyName = "State"
        Me.State.HeaderText = "State"
        Me.State.Name = "State"
        Me.State.ReadOnly = True
        Me.State.Width = 57
        '
        'CountyDataGridViewTextBoxColumn1
        '
        Me.CountyDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CountyDataGridViewTextBoxColumn1.DataPropertyName = "County"
        Me.CountyDataGridViewTextBoxColumn1.HeaderText = "County"
        Me.CountyDataGridViewTextBoxColumn1.Name = "CountyDataGridViewTextBoxColumn1"
        Me.CountyDataGridViewTextBoxColumn1.ReadOnly = True
        Me.CountyDataGridViewTextBoxColumn1.Width = 65
        '
        'WarnDataGridViewCheckBoxColumn1
        '
        Me.WarnDataGridViewCheckBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.WarnDataGridViewCheckBoxColumn1.DataPropertyName = "Warn"
        Me.WarnDataGridViewCheckBoxColumn1.HeaderText = "Warn"
        Me.WarnDataGridViewCheckBoxColumn1.Name = "WarnDataGridViewCheckBoxColumn1"
        Me.WarnDataGridViewCheckBoxColumn1.Width = 39
        '
        'StatesCountiesBindingSource1
        '
        Me.StatesCountiesBindingSource1.DataSource = Me.StatesBindingSource
        Me.StatesCountiesBindingSource1.DataMember = "StatesCounties"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(502, 269)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Events"
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.Controls.Add(Me.ComboBox1)
        Me.TabPage3.Controls.Add(Me.Button2)
        Me.TabPage3.Controls.Add(Me.TrackBar1)
        Me.TabPage3.Controls.Add(Me.CheckBox3)
        Me.TabPage3.Controls.Add(Me.TrackBar2)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.CheckBox2)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.CheckBox1)
        Me.TabPage3.Controls.Add(Me.NumericUpDown1)
        Me.TabPage3.Controls.Add(Me.Label12)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(502, 269)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Options"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.Label6)
        Me.TabPage4.Controls.Add(Me.Label5)
        Me.TabPage4.Controls.Add(Me.Label4)
        Me.TabPage4.Controls.Add(Me.LinkLabel1)
        Me.TabPage4.Controls.Add(Me.LinkLabel2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(502, 269)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "About"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(490, 36)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Version 1.2.00"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(490, 36)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "(c) Brivomex 2005"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(11, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(485, 31)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Storm Warn"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CountiesBindingSource
        '
        Me.CountiesBindingSource.DataMember = "Counties"
        Me.CountiesBindingSource.DataSource = Me.LocationsDataSet
        '
        'Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 364)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "Settings"
        Me.Text = "Settings"
        CType(Me.StatesCountiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationsDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesZonesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlertEventsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatesCountiesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.CountiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents LocationsDataSet As StormWarn.LocationsDataSet
    Friend WithEvents StatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatesTableAdapter As StormWarn.LocationsDataSetTableAdapters.StatesTableAdapter
    Friend WithEvents StatesCountiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CountiesTableAdapter As StormWarn.LocationsDataSetTableAdapters.CountiesTableAdapter
    Friend WithEvents StatesZonesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ZonesTableAdapter As StormWarn.LocationsDataSetTableAdapters.ZonesTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents AlertEventsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AlertEventsTableAdapter As StormWarn.LocationsDataSetTableAdapters.AlertEventsTableAdapter
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents EventDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DisplayAlertDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents CountiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents StatesCountiesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents State As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CountyDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WarnDataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
