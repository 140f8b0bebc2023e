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
        Me.components = New System.ComponentModel.Container
        Dim AddressLabel As System.Windows.Forms.Label
        Dim AgeLabel As System.Windows.Forms.Label
        Dim BirthdateLabel As System.Windows.Forms.Label
        Dim BirthpalceLabel As System.Windows.Forms.Label
        Dim CivilstatusLabel As System.Windows.Forms.Label
        Dim ContactnoLabel As System.Windows.Forms.Label
        Dim CountryLabel As System.Windows.Forms.Label
        Dim EmailaddLabel1 As System.Windows.Forms.Label
        Dim FirstnameLabel As System.Windows.Forms.Label
        Dim GenderLabel As System.Windows.Forms.Label
        Dim GuardianLabel1 As System.Windows.Forms.Label
        Dim IDLabel As System.Windows.Forms.Label
        Dim LastnameLabel As System.Windows.Forms.Label
        Dim MiLabel As System.Windows.Forms.Label
        Dim NationalityLabel1 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Sample_activityDataSet = New sample_activity.sample_activityDataSet
        Me.Sample_profileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Sample_profileTableAdapter = New sample_activity.sample_activityDataSetTableAdapters.sample_profileTableAdapter
        Me.TableAdapterManager = New sample_activity.sample_activityDataSetTableAdapters.TableAdapterManager
        Me.Sample_profileBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Sample_profileBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.IDTextBox = New System.Windows.Forms.TextBox
        Me.LastnameTextBox = New System.Windows.Forms.TextBox
        Me.FirstnameTextBox = New System.Windows.Forms.TextBox
        Me.MiTextBox = New System.Windows.Forms.TextBox
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.GenderTextBox = New System.Windows.Forms.TextBox
        Me.BirthpalceTextBox = New System.Windows.Forms.TextBox
        Me.BirthdateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.AgeTextBox = New System.Windows.Forms.TextBox
        Me.CountryTextBox = New System.Windows.Forms.TextBox
        Me.CivilstatusTextBox = New System.Windows.Forms.TextBox
        Me.ContactnoTextBox = New System.Windows.Forms.TextBox
        Me.btnnext = New System.Windows.Forms.Button
        Me.btnprev = New System.Windows.Forms.Button
        Me.btnadd = New System.Windows.Forms.Button
        Me.btnedit = New System.Windows.Forms.Button
        Me.btnsave = New System.Windows.Forms.Button
        Me.btncancel = New System.Windows.Forms.Button
        Me.btndelete = New System.Windows.Forms.Button
        Me.btnexit = New System.Windows.Forms.Button
        Me.EmailaddTextBox1 = New System.Windows.Forms.TextBox
        Me.NationalityTextBox1 = New System.Windows.Forms.TextBox
        Me.GuardianTextBox1 = New System.Windows.Forms.TextBox
        IDLabel = New System.Windows.Forms.Label
        LastnameLabel = New System.Windows.Forms.Label
        FirstnameLabel = New System.Windows.Forms.Label
        MiLabel = New System.Windows.Forms.Label
        AddressLabel = New System.Windows.Forms.Label
        GenderLabel = New System.Windows.Forms.Label
        BirthpalceLabel = New System.Windows.Forms.Label
        BirthdateLabel = New System.Windows.Forms.Label
        AgeLabel = New System.Windows.Forms.Label
        CountryLabel = New System.Windows.Forms.Label
        CivilstatusLabel = New System.Windows.Forms.Label
        ContactnoLabel = New System.Windows.Forms.Label
        EmailaddLabel1 = New System.Windows.Forms.Label
        NationalityLabel1 = New System.Windows.Forms.Label
        GuardianLabel1 = New System.Windows.Forms.Label
        CType(Me.Sample_activityDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sample_profileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sample_profileBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Sample_profileBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'IDLabel
        '
        IDLabel.AutoSize = True
        IDLabel.BackColor = System.Drawing.Color.White
        IDLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        IDLabel.ForeColor = System.Drawing.Color.Black
        IDLabel.Location = New System.Drawing.Point(89, 59)
        IDLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        IDLabel.Name = "IDLabel"
        IDLabel.Size = New System.Drawing.Size(31, 19)
        IDLabel.TabIndex = 1
        IDLabel.Text = "ID:"
        '
        'LastnameLabel
        '
        LastnameLabel.AutoSize = True
        LastnameLabel.BackColor = System.Drawing.Color.White
        LastnameLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LastnameLabel.ForeColor = System.Drawing.Color.Black
        LastnameLabel.Location = New System.Drawing.Point(49, 96)
        LastnameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        LastnameLabel.Name = "LastnameLabel"
        LastnameLabel.Size = New System.Drawing.Size(77, 19)
        LastnameLabel.TabIndex = 3
        LastnameLabel.Text = "Lastname:"
        '
        'FirstnameLabel
        '
        FirstnameLabel.AutoSize = True
        FirstnameLabel.BackColor = System.Drawing.Color.White
        FirstnameLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FirstnameLabel.ForeColor = System.Drawing.Color.Black
        FirstnameLabel.Location = New System.Drawing.Point(46, 129)
        FirstnameLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        FirstnameLabel.Name = "FirstnameLabel"
        FirstnameLabel.Size = New System.Drawing.Size(78, 19)
        FirstnameLabel.TabIndex = 5
        FirstnameLabel.Text = "Firstname:"
        '
        'MiLabel
        '
        MiLabel.AutoSize = True
        MiLabel.BackColor = System.Drawing.Color.White
        MiLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        MiLabel.ForeColor = System.Drawing.Color.Black
        MiLabel.Location = New System.Drawing.Point(89, 162)
        MiLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        MiLabel.Name = "MiLabel"
        MiLabel.Size = New System.Drawing.Size(30, 19)
        MiLabel.TabIndex = 7
        MiLabel.Text = "MI:"
        '
        'AddressLabel
        '
        AddressLabel.AutoSize = True
        AddressLabel.BackColor = System.Drawing.Color.White
        AddressLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AddressLabel.ForeColor = System.Drawing.Color.Black
        AddressLabel.Location = New System.Drawing.Point(53, 195)
        AddressLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AddressLabel.Name = "AddressLabel"
        AddressLabel.Size = New System.Drawing.Size(69, 19)
        AddressLabel.TabIndex = 9
        AddressLabel.Text = "Address:"
        '
        'GenderLabel
        '
        GenderLabel.AutoSize = True
        GenderLabel.BackColor = System.Drawing.Color.White
        GenderLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GenderLabel.ForeColor = System.Drawing.Color.Black
        GenderLabel.Location = New System.Drawing.Point(59, 228)
        GenderLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        GenderLabel.Name = "GenderLabel"
        GenderLabel.Size = New System.Drawing.Size(62, 19)
        GenderLabel.TabIndex = 11
        GenderLabel.Text = "Gender:"
        '
        'BirthpalceLabel
        '
        BirthpalceLabel.AutoSize = True
        BirthpalceLabel.BackColor = System.Drawing.Color.White
        BirthpalceLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BirthpalceLabel.ForeColor = System.Drawing.Color.Black
        BirthpalceLabel.Location = New System.Drawing.Point(38, 263)
        BirthpalceLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BirthpalceLabel.Name = "BirthpalceLabel"
        BirthpalceLabel.Size = New System.Drawing.Size(85, 19)
        BirthpalceLabel.TabIndex = 13
        BirthpalceLabel.Text = "Birth Place:"
        '
        'BirthdateLabel
        '
        BirthdateLabel.AutoSize = True
        BirthdateLabel.BackColor = System.Drawing.Color.White
        BirthdateLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        BirthdateLabel.ForeColor = System.Drawing.Color.Black
        BirthdateLabel.Location = New System.Drawing.Point(39, 296)
        BirthdateLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        BirthdateLabel.Name = "BirthdateLabel"
        BirthdateLabel.Size = New System.Drawing.Size(85, 19)
        BirthdateLabel.TabIndex = 15
        BirthdateLabel.Text = "Birth Date:"
        '
        'AgeLabel
        '
        AgeLabel.AutoSize = True
        AgeLabel.BackColor = System.Drawing.Color.White
        AgeLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AgeLabel.ForeColor = System.Drawing.Color.Black
        AgeLabel.Location = New System.Drawing.Point(79, 329)
        AgeLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        AgeLabel.Name = "AgeLabel"
        AgeLabel.Size = New System.Drawing.Size(41, 19)
        AgeLabel.TabIndex = 17
        AgeLabel.Text = "Age:"
        '
        'CountryLabel
        '
        CountryLabel.AutoSize = True
        CountryLabel.BackColor = System.Drawing.Color.White
        CountryLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CountryLabel.ForeColor = System.Drawing.Color.Black
        CountryLabel.Location = New System.Drawing.Point(54, 362)
        CountryLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CountryLabel.Name = "CountryLabel"
        CountryLabel.Size = New System.Drawing.Size(66, 19)
        CountryLabel.TabIndex = 19
        CountryLabel.Text = "Country:"
        '
        'CivilstatusLabel
        '
        CivilstatusLabel.AutoSize = True
        CivilstatusLabel.BackColor = System.Drawing.Color.White
        CivilstatusLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CivilstatusLabel.ForeColor = System.Drawing.Color.Black
        CivilstatusLabel.Location = New System.Drawing.Point(32, 395)
        CivilstatusLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        CivilstatusLabel.Name = "CivilstatusLabel"
        CivilstatusLabel.Size = New System.Drawing.Size(92, 19)
        CivilstatusLabel.TabIndex = 21
        CivilstatusLabel.Text = "Civil Status:"
        '
        'ContactnoLabel
        '
        ContactnoLabel.AutoSize = True
        ContactnoLabel.BackColor = System.Drawing.Color.White
        ContactnoLabel.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ContactnoLabel.ForeColor = System.Drawing.Color.Black
        ContactnoLabel.Location = New System.Drawing.Point(34, 432)
        ContactnoLabel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        ContactnoLabel.Name = "ContactnoLabel"
        ContactnoLabel.Size = New System.Drawing.Size(92, 19)
        ContactnoLabel.TabIndex = 23
        ContactnoLabel.Text = "Contact No:"
        '
        'EmailaddLabel1
        '
        EmailaddLabel1.AutoSize = True
        EmailaddLabel1.BackColor = System.Drawing.Color.White
        EmailaddLabel1.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        EmailaddLabel1.ForeColor = System.Drawing.Color.Black
        EmailaddLabel1.Location = New System.Drawing.Point(52, 467)
        EmailaddLabel1.Name = "EmailaddLabel1"
        EmailaddLabel1.Size = New System.Drawing.Size(71, 19)
        EmailaddLabel1.TabIndex = 39
        EmailaddLabel1.Text = "emailadd:"
        '
        'NationalityLabel1
        '
        NationalityLabel1.AutoSize = True
        NationalityLabel1.BackColor = System.Drawing.Color.White
        NationalityLabel1.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        NationalityLabel1.ForeColor = System.Drawing.Color.Black
        NationalityLabel1.Location = New System.Drawing.Point(42, 501)
        NationalityLabel1.Name = "NationalityLabel1"
        NationalityLabel1.Size = New System.Drawing.Size(81, 19)
        NationalityLabel1.TabIndex = 41
        NationalityLabel1.Text = "nationality:"
        '
        'GuardianLabel1
        '
        GuardianLabel1.AutoSize = True
        GuardianLabel1.BackColor = System.Drawing.Color.White
        GuardianLabel1.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        GuardianLabel1.ForeColor = System.Drawing.Color.Black
        GuardianLabel1.Location = New System.Drawing.Point(55, 533)
        GuardianLabel1.Name = "GuardianLabel1"
        GuardianLabel1.Size = New System.Drawing.Size(67, 19)
        GuardianLabel1.TabIndex = 43
        GuardianLabel1.Text = "guardian:"
        '
        'Sample_activityDataSet
        '
        Me.Sample_activityDataSet.DataSetName = "sample_activityDataSet"
        Me.Sample_activityDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Sample_profileBindingSource
        '
        Me.Sample_profileBindingSource.DataMember = "sample profile"
        Me.Sample_profileBindingSource.DataSource = Me.Sample_activityDataSet
        '
        'Sample_profileTableAdapter
        '
        Me.Sample_profileTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.sample_profileTableAdapter = Me.Sample_profileTableAdapter
        Me.TableAdapterManager.UpdateOrder = sample_activity.sample_activityDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.userTableAdapter = Nothing
        '
        'Sample_profileBindingNavigator
        '
        Me.Sample_profileBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.Sample_profileBindingNavigator.BindingSource = Me.Sample_profileBindingSource
        Me.Sample_profileBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.Sample_profileBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.Sample_profileBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.Sample_profileBindingNavigatorSaveItem})
        Me.Sample_profileBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.Sample_profileBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.Sample_profileBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.Sample_profileBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.Sample_profileBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.Sample_profileBindingNavigator.Name = "Sample_profileBindingNavigator"
        Me.Sample_profileBindingNavigator.Padding = New System.Windows.Forms.Padding(0, 0, 2, 0)
        Me.Sample_profileBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.Sample_profileBindingNavigator.Size = New System.Drawing.Size(640, 25)
        Me.Sample_profileBindingNavigator.TabIndex = 0
        Me.Sample_profileBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(73, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'Sample_profileBindingNavigatorSaveItem
        '
        Me.Sample_profileBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Sample_profileBindingNavigatorSaveItem.Image = CType(resources.GetObject("Sample_profileBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.Sample_profileBindingNavigatorSaveItem.Name = "Sample_profileBindingNavigatorSaveItem"
        Me.Sample_profileBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 22)
        Me.Sample_profileBindingNavigatorSaveItem.Text = "Save Data"
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "ID", True))
        Me.IDTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IDTextBox.Location = New System.Drawing.Point(145, 59)
        Me.IDTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.IDTextBox.Name = "IDTextBox"
        Me.IDTextBox.Size = New System.Drawing.Size(288, 28)
        Me.IDTextBox.TabIndex = 2
        '
        'LastnameTextBox
        '
        Me.LastnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "lastname", True))
        Me.LastnameTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastnameTextBox.Location = New System.Drawing.Point(145, 93)
        Me.LastnameTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LastnameTextBox.Name = "LastnameTextBox"
        Me.LastnameTextBox.Size = New System.Drawing.Size(288, 28)
        Me.LastnameTextBox.TabIndex = 4
        '
        'FirstnameTextBox
        '
        Me.FirstnameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "firstname", True))
        Me.FirstnameTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstnameTextBox.Location = New System.Drawing.Point(145, 126)
        Me.FirstnameTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.FirstnameTextBox.Name = "FirstnameTextBox"
        Me.FirstnameTextBox.Size = New System.Drawing.Size(288, 28)
        Me.FirstnameTextBox.TabIndex = 6
        '
        'MiTextBox
        '
        Me.MiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "mi", True))
        Me.MiTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MiTextBox.Location = New System.Drawing.Point(145, 159)
        Me.MiTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.MiTextBox.Name = "MiTextBox"
        Me.MiTextBox.Size = New System.Drawing.Size(288, 28)
        Me.MiTextBox.TabIndex = 8
        '
        'AddressTextBox
        '
        Me.AddressTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "address", True))
        Me.AddressTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressTextBox.Location = New System.Drawing.Point(145, 192)
        Me.AddressTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(288, 28)
        Me.AddressTextBox.TabIndex = 10
        '
        'GenderTextBox
        '
        Me.GenderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "gender", True))
        Me.GenderTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenderTextBox.Location = New System.Drawing.Point(145, 225)
        Me.GenderTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.GenderTextBox.Name = "GenderTextBox"
        Me.GenderTextBox.Size = New System.Drawing.Size(288, 28)
        Me.GenderTextBox.TabIndex = 12
        '
        'BirthpalceTextBox
        '
        Me.BirthpalceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "birthpalce", True))
        Me.BirthpalceTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BirthpalceTextBox.Location = New System.Drawing.Point(145, 260)
        Me.BirthpalceTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.BirthpalceTextBox.Name = "BirthpalceTextBox"
        Me.BirthpalceTextBox.Size = New System.Drawing.Size(288, 28)
        Me.BirthpalceTextBox.TabIndex = 14
        '
        'BirthdateDateTimePicker
        '
        Me.BirthdateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.Sample_profileBindingSource, "birthdate", True))
        Me.BirthdateDateTimePicker.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BirthdateDateTimePicker.Location = New System.Drawing.Point(145, 293)
        Me.BirthdateDateTimePicker.Margin = New System.Windows.Forms.Padding(4)
        Me.BirthdateDateTimePicker.Name = "BirthdateDateTimePicker"
        Me.BirthdateDateTimePicker.Size = New System.Drawing.Size(288, 28)
        Me.BirthdateDateTimePicker.TabIndex = 16
        '
        'AgeTextBox
        '
        Me.AgeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "age", True))
        Me.AgeTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgeTextBox.Location = New System.Drawing.Point(145, 326)
        Me.AgeTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.AgeTextBox.Name = "AgeTextBox"
        Me.AgeTextBox.Size = New System.Drawing.Size(288, 28)
        Me.AgeTextBox.TabIndex = 18
        '
        'CountryTextBox
        '
        Me.CountryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "country", True))
        Me.CountryTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryTextBox.Location = New System.Drawing.Point(145, 359)
        Me.CountryTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(288, 28)
        Me.CountryTextBox.TabIndex = 20
        '
        'CivilstatusTextBox
        '
        Me.CivilstatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "civilstatus", True))
        Me.CivilstatusTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CivilstatusTextBox.Location = New System.Drawing.Point(145, 392)
        Me.CivilstatusTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CivilstatusTextBox.Name = "CivilstatusTextBox"
        Me.CivilstatusTextBox.Size = New System.Drawing.Size(288, 28)
        Me.CivilstatusTextBox.TabIndex = 22
        '
        'ContactnoTextBox
        '
        Me.ContactnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "contactno", True))
        Me.ContactnoTextBox.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactnoTextBox.Location = New System.Drawing.Point(145, 427)
        Me.ContactnoTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.ContactnoTextBox.Name = "ContactnoTextBox"
        Me.ContactnoTextBox.Size = New System.Drawing.Size(288, 28)
        Me.ContactnoTextBox.TabIndex = 24
        '
        'btnnext
        '
        Me.btnnext.BackColor = System.Drawing.Color.White
        Me.btnnext.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnnext.Location = New System.Drawing.Point(455, 59)
        Me.btnnext.Margin = New System.Windows.Forms.Padding(4)
        Me.btnnext.Name = "btnnext"
        Me.btnnext.Size = New System.Drawing.Size(134, 52)
        Me.btnnext.TabIndex = 31
        Me.btnnext.Text = "NEXT"
        Me.btnnext.UseVisualStyleBackColor = False
        '
        'btnprev
        '
        Me.btnprev.BackColor = System.Drawing.Color.White
        Me.btnprev.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnprev.Location = New System.Drawing.Point(455, 125)
        Me.btnprev.Margin = New System.Windows.Forms.Padding(4)
        Me.btnprev.Name = "btnprev"
        Me.btnprev.Size = New System.Drawing.Size(134, 52)
        Me.btnprev.TabIndex = 32
        Me.btnprev.Text = "PREVIOUS"
        Me.btnprev.UseVisualStyleBackColor = False
        '
        'btnadd
        '
        Me.btnadd.BackColor = System.Drawing.Color.White
        Me.btnadd.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnadd.Location = New System.Drawing.Point(455, 188)
        Me.btnadd.Margin = New System.Windows.Forms.Padding(4)
        Me.btnadd.Name = "btnadd"
        Me.btnadd.Size = New System.Drawing.Size(134, 52)
        Me.btnadd.TabIndex = 33
        Me.btnadd.Text = "ADD"
        Me.btnadd.UseVisualStyleBackColor = False
        '
        'btnedit
        '
        Me.btnedit.BackColor = System.Drawing.Color.White
        Me.btnedit.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnedit.Location = New System.Drawing.Point(455, 255)
        Me.btnedit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnedit.Name = "btnedit"
        Me.btnedit.Size = New System.Drawing.Size(134, 52)
        Me.btnedit.TabIndex = 34
        Me.btnedit.Text = "EDIT"
        Me.btnedit.UseVisualStyleBackColor = False
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.White
        Me.btnsave.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnsave.Location = New System.Drawing.Point(455, 319)
        Me.btnsave.Margin = New System.Windows.Forms.Padding(4)
        Me.btnsave.Name = "btnsave"
        Me.btnsave.Size = New System.Drawing.Size(134, 52)
        Me.btnsave.TabIndex = 35
        Me.btnsave.Text = "SAVE"
        Me.btnsave.UseVisualStyleBackColor = False
        '
        'btncancel
        '
        Me.btncancel.BackColor = System.Drawing.Color.White
        Me.btncancel.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btncancel.Location = New System.Drawing.Point(455, 385)
        Me.btncancel.Margin = New System.Windows.Forms.Padding(4)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(134, 52)
        Me.btncancel.TabIndex = 36
        Me.btncancel.Text = "CANCEL"
        Me.btncancel.UseVisualStyleBackColor = False
        '
        'btndelete
        '
        Me.btndelete.BackColor = System.Drawing.Color.White
        Me.btndelete.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndelete.Location = New System.Drawing.Point(455, 445)
        Me.btndelete.Margin = New System.Windows.Forms.Padding(4)
        Me.btndelete.Name = "btndelete"
        Me.btndelete.Size = New System.Drawing.Size(134, 52)
        Me.btndelete.TabIndex = 37
        Me.btndelete.Text = "DELETE"
        Me.btndelete.UseVisualStyleBackColor = False
        '
        'btnexit
        '
        Me.btnexit.BackColor = System.Drawing.Color.White
        Me.btnexit.Font = New System.Drawing.Font("Papyrus", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Location = New System.Drawing.Point(455, 512)
        Me.btnexit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(134, 52)
        Me.btnexit.TabIndex = 38
        Me.btnexit.Text = "EXIT"
        Me.btnexit.UseVisualStyleBackColor = False
        '
        'EmailaddTextBox1
        '
        Me.EmailaddTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "emailadd", True))
        Me.EmailaddTextBox1.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmailaddTextBox1.Location = New System.Drawing.Point(145, 458)
        Me.EmailaddTextBox1.Name = "EmailaddTextBox1"
        Me.EmailaddTextBox1.Size = New System.Drawing.Size(288, 28)
        Me.EmailaddTextBox1.TabIndex = 40
        '
        'NationalityTextBox1
        '
        Me.NationalityTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "nationality", True))
        Me.NationalityTextBox1.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NationalityTextBox1.Location = New System.Drawing.Point(145, 491)
        Me.NationalityTextBox1.Name = "NationalityTextBox1"
        Me.NationalityTextBox1.Size = New System.Drawing.Size(288, 28)
        Me.NationalityTextBox1.TabIndex = 42
        '
        'GuardianTextBox1
        '
        Me.GuardianTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Sample_profileBindingSource, "guardian", True))
        Me.GuardianTextBox1.Font = New System.Drawing.Font("Papyrus", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GuardianTextBox1.Location = New System.Drawing.Point(145, 525)
        Me.GuardianTextBox1.Name = "GuardianTextBox1"
        Me.GuardianTextBox1.Size = New System.Drawing.Size(288, 28)
        Me.GuardianTextBox1.TabIndex = 44
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 18.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(640, 605)
        Me.Controls.Add(GuardianLabel1)
        Me.Controls.Add(Me.GuardianTextBox1)
        Me.Controls.Add(NationalityLabel1)
        Me.Controls.Add(Me.NationalityTextBox1)
        Me.Controls.Add(EmailaddLabel1)
        Me.Controls.Add(Me.EmailaddTextBox1)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.btndelete)
        Me.Controls.Add(Me.btncancel)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.btnedit)
        Me.Controls.Add(Me.btnadd)
        Me.Controls.Add(Me.btnprev)
        Me.Controls.Add(Me.btnnext)
        Me.Controls.Add(IDLabel)
        Me.Controls.Add(Me.IDTextBox)
        Me.Controls.Add(LastnameLabel)
        Me.Controls.Add(Me.LastnameTextBox)
        Me.Controls.Add(FirstnameLabel)
        Me.Controls.Add(Me.FirstnameTextBox)
        Me.Controls.Add(MiLabel)
        Me.Controls.Add(Me.MiTextBox)
        Me.Controls.Add(AddressLabel)
        Me.Controls.Add(Me.AddressTextBox)
        Me.Controls.Add(GenderLabel)
        Me.Controls.Add(Me.GenderTextBox)
        Me.Controls.Add(BirthpalceLabel)
        Me.Controls.Add(Me.BirthpalceTextBox)
        Me.Controls.Add(BirthdateLabel)
        Me.Controls.Add(Me.BirthdateDateTimePicker)
        Me.Controls.Add(AgeLabel)
        Me.Controls.Add(Me.AgeTextBox)
        Me.Controls.Add(CountryLabel)
        Me.Controls.Add(Me.CountryTextBox)
        Me.Controls.Add(CivilstatusLabel)
        Me.Controls.Add(Me.CivilstatusTextBox)
        Me.Controls.Add(ContactnoLabel)
        Me.Controls.Add(Me.ContactnoTextBox)
        Me.Controls.Add(Me.Sample_profileBindingNavigator)
        Me.Font = New System.Drawing.Font("Papyrus", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SAMPLE ACTIVITY"
        CType(Me.Sample_activityDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sample_profileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Sample_profileBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Sample_profileBindingNavigator.ResumeLayout(False)
        Me.Sample_profileBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Sample_activityDataSet As sample_activity.sample_activityDataSet
    Friend WithEvents Sample_profileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Sample_profileTableAdapter As sample_activity.sample_activityDataSetTableAdapters.sample_profileTableAdapter
    Friend WithEvents TableAdapterManager As sample_activity.sample_activityDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Sample_profileBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Sample_profileBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LastnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GenderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BirthpalceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BirthdateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AgeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CivilstatusTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnnext As System.Windows.Forms.Button
    Friend WithEvents btnprev As System.Windows.Forms.Button
    Friend WithEvents btnadd As System.Windows.Forms.Button
    Friend WithEvents btnedit As System.Windows.Forms.Button
    Friend WithEvents btnsave As System.Windows.Forms.Button
    Friend WithEvents btncancel As System.Windows.Forms.Button
    Friend WithEvents btndelete As System.Windows.Forms.Button
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents EmailaddTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NationalityTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GuardianTextBox1 As System.Windows.Forms.TextBox

End Class
