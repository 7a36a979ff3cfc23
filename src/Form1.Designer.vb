<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.category = New System.Windows.Forms.ToolStripComboBox()
        Me.subcategory = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.keyword = New System.Windows.Forms.ToolStripLabel()
        Me.searchkey = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.opportunities = New System.Windows.Forms.CheckedListBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeSelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.AddToFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowMyFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveFromFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearMyFavoritesListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.CreateAffiliateLinkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.seehops = New System.Windows.Forms.ToolStripMenuItem()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Splitter3 = New System.Windows.Forms.Splitter()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbDataAdapter1 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection2 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter2 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter3 = New System.Data.OleDb.OleDbDataAdapter()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter4 = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDataAdapter5 = New System.Data.OleDb.OleDbDataAdapter()
        Me.Oppset1 = New opportunity.oppset()
        Me.Oppsub1 = New opportunity.oppsub()
        Me.Product1 = New opportunity.product()
        Me.Favo1 = New opportunity.ProductsDataSet()
        Me.Affiliates1 = New opportunity.affiliates()
        Me.link = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Lookup = New System.Windows.Forms.ToolStripButton()
        Me.favorite = New System.Windows.Forms.ToolStripButton()
        Me.seefav = New System.Windows.Forms.ToolStripButton()
        Me.customize = New System.Windows.Forms.ToolStripButton()
        Me.afflinks = New System.Windows.Forms.ToolStripButton()
        Me.Help = New System.Windows.Forms.ToolStripButton()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.Oppset1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Oppsub1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Product1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Favo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Affiliates1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ToolStrip1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(678, 29)
        Me.Panel2.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AllowItemReorder = True
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(48, 48)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.category, Me.subcategory, Me.ToolStripSeparator1, Me.keyword, Me.searchkey, Me.Lookup, Me.ToolStripSeparator3, Me.favorite, Me.seefav, Me.ToolStripSeparator2, Me.customize, Me.afflinks, Me.ToolStripSeparator4, Me.Help})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(678, 29)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'category
        '
        Me.category.BackColor = System.Drawing.Color.WhiteSmoke
        Me.category.Name = "category"
        Me.category.Size = New System.Drawing.Size(121, 29)
        Me.category.Text = "[Pick a Category]"
        '
        'subcategory
        '
        Me.subcategory.BackColor = System.Drawing.Color.WhiteSmoke
        Me.subcategory.Name = "subcategory"
        Me.subcategory.Size = New System.Drawing.Size(121, 29)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 29)
        '
        'keyword
        '
        Me.keyword.Name = "keyword"
        Me.keyword.Size = New System.Drawing.Size(99, 26)
        Me.keyword.Text = "Search by keyword"
        '
        'searchkey
        '
        Me.searchkey.BackColor = System.Drawing.Color.WhiteSmoke
        Me.searchkey.Name = "searchkey"
        Me.searchkey.Size = New System.Drawing.Size(100, 29)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 29)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 29)
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 29)
        '
        'Splitter2
        '
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Location = New System.Drawing.Point(0, 29)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(678, 3)
        Me.Splitter2.TabIndex = 3
        Me.Splitter2.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.opportunities)
        Me.Panel3.Controls.Add(Me.Splitter1)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(678, 472)
        Me.Panel3.TabIndex = 4
        '
        'opportunities
        '
        Me.opportunities.BackColor = System.Drawing.Color.WhiteSmoke
        Me.opportunities.ContextMenuStrip = Me.ContextMenuStrip1
        Me.opportunities.Cursor = System.Windows.Forms.Cursors.Hand
        Me.opportunities.Dock = System.Windows.Forms.DockStyle.Fill
        Me.opportunities.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.opportunities.FormattingEnabled = True
        Me.opportunities.Location = New System.Drawing.Point(0, 0)
        Me.opportunities.Name = "opportunities"
        Me.opportunities.Size = New System.Drawing.Size(678, 328)
        Me.opportunities.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.opportunities, "These are opportunities. Click on an opportunity to see  details.")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeSelectAllToolStripMenuItem, Me.SelectAllToolStripMenuItem, Me.ToolStripSeparator5, Me.AddToFavoritesToolStripMenuItem, Me.ShowMyFavoritesToolStripMenuItem, Me.RemoveFromFavoritesToolStripMenuItem, Me.ClearMyFavoritesListToolStripMenuItem, Me.ToolStripSeparator6, Me.CreateAffiliateLinkToolStripMenuItem, Me.seehops})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(187, 192)
        '
        'DeSelectAllToolStripMenuItem
        '
        Me.DeSelectAllToolStripMenuItem.Name = "DeSelectAllToolStripMenuItem"
        Me.DeSelectAllToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.DeSelectAllToolStripMenuItem.Text = "DeSelect All"
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select All"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(183, 6)
        '
        'AddToFavoritesToolStripMenuItem
        '
        Me.AddToFavoritesToolStripMenuItem.Name = "AddToFavoritesToolStripMenuItem"
        Me.AddToFavoritesToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.AddToFavoritesToolStripMenuItem.Text = "Add to Favorites"
        '
        'ShowMyFavoritesToolStripMenuItem
        '
        Me.ShowMyFavoritesToolStripMenuItem.Name = "ShowMyFavoritesToolStripMenuItem"
        Me.ShowMyFavoritesToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ShowMyFavoritesToolStripMenuItem.Text = "Show my Favorites"
        '
        'RemoveFromFavoritesToolStripMenuItem
        '
        Me.RemoveFromFavoritesToolStripMenuItem.Name = "RemoveFromFavoritesToolStripMenuItem"
        Me.RemoveFromFavoritesToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.RemoveFromFavoritesToolStripMenuItem.Text = "Remove from Favorites"
        '
        'ClearMyFavoritesListToolStripMenuItem
        '
        Me.ClearMyFavoritesListToolStripMenuItem.Name = "ClearMyFavoritesListToolStripMenuItem"
        Me.ClearMyFavoritesListToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.ClearMyFavoritesListToolStripMenuItem.Text = "Clear my Favorites list"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(183, 6)
        '
        'CreateAffiliateLinkToolStripMenuItem
        '
        Me.CreateAffiliateLinkToolStripMenuItem.Name = "CreateAffiliateLinkToolStripMenuItem"
        Me.CreateAffiliateLinkToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.CreateAffiliateLinkToolStripMenuItem.Text = "Create Affiliate Link"
        '
        'seehops
        '
        Me.seehops.Name = "seehops"
        Me.seehops.Size = New System.Drawing.Size(186, 22)
        Me.seehops.Text = "Show my Affiliate Links"
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter1.Location = New System.Drawing.Point(0, 341)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(678, 3)
        Me.Splitter1.TabIndex = 1
        Me.Splitter1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Controls.Add(Me.Splitter3)
        Me.Panel1.Controls.Add(Me.StatusStrip1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 344)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(678, 128)
        Me.Panel1.TabIndex = 0
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RichTextBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.ForeColor = System.Drawing.Color.Maroon
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Size = New System.Drawing.Size(678, 100)
        Me.RichTextBox1.TabIndex = 3
        Me.RichTextBox1.Text = ""
        Me.ToolTip1.SetToolTip(Me.RichTextBox1, "In this area you find more details regarding a selected opportunity from the list" & _
                " above.")
        '
        'Splitter3
        '
        Me.Splitter3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Splitter3.Location = New System.Drawing.Point(0, 100)
        Me.Splitter3.Name = "Splitter3"
        Me.Splitter3.Size = New System.Drawing.Size(678, 3)
        Me.Splitter3.TabIndex = 2
        Me.Splitter3.TabStop = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.link, Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 103)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(678, 25)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT categories.category" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM categories" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GROUP BY categories.category" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""clickbank.mdb"";Jet OLEDB:Database Pa" & _
            "ssword=YOUR_DB_PASSWORD"
        '
        'OleDbDataAdapter1
        '
        Me.OleDbDataAdapter1.SelectCommand = Me.OleDbSelectCommand1
        Me.OleDbDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "categories", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("category", "category")})})
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "select * from categories"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection2
        '
        'OleDbConnection2
        '
        Me.OleDbConnection2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""clickbank.mdb"";Jet OLEDB:Database Pa" & _
            "ssword=YOUR_DB_PASSWORD"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `categories` (`category`, `sub_category`) VALUES (?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection2
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("category", System.Data.OleDb.OleDbType.VarWChar, 0, "category"), New System.Data.OleDb.OleDbParameter("sub_category", System.Data.OleDb.OleDbType.VarWChar, 0, "sub_category")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE `categories` SET `category` = ?, `sub_category` = ? WHERE ((`Id` = ?) AND " & _
            "((? = 1 AND `category` IS NULL) OR (`category` = ?)) AND ((? = 1 AND `sub_categor" & _
            "y` IS NULL) OR (`sub_category` = ?)))"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection2
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("category", System.Data.OleDb.OleDbType.VarWChar, 0, "category"), New System.Data.OleDb.OleDbParameter("sub_category", System.Data.OleDb.OleDbType.VarWChar, 0, "sub_category"), New System.Data.OleDb.OleDbParameter("Original_Id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_category", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "category", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_category", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "category", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_sub_category", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "sub_category", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_sub_category", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sub_category", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM `categories` WHERE ((`Id` = ?) AND ((? = 1 AND `category` IS NULL) OR " & _
            "(`category` = ?)) AND ((? = 1 AND `sub_category` IS NULL) OR (`sub_category` = ?)" & _
            "))"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection2
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_Id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_category", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "category", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_category", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "category", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_sub_category", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "sub_category", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_sub_category", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sub_category", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDataAdapter2
        '
        Me.OleDbDataAdapter2.DeleteCommand = Me.OleDbDeleteCommand1
        Me.OleDbDataAdapter2.InsertCommand = Me.OleDbInsertCommand1
        Me.OleDbDataAdapter2.SelectCommand = Me.OleDbSelectCommand2
        Me.OleDbDataAdapter2.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "categories", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Id", "Id"), New System.Data.Common.DataColumnMapping("category", "category"), New System.Data.Common.DataColumnMapping("sub_category", "sub_category")})})
        Me.OleDbDataAdapter2.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "select * from products"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO `products` (`title`, `description`, `hoplink`, `category_id`, `hits`)" & _
            " VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("title", System.Data.OleDb.OleDbType.VarWChar, 0, "title"), New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("hoplink", System.Data.OleDb.OleDbType.VarWChar, 0, "hoplink"), New System.Data.OleDb.OleDbParameter("category_id", System.Data.OleDb.OleDbType.[Integer], 0, "category_id"), New System.Data.OleDb.OleDbParameter("hits", System.Data.OleDb.OleDbType.[Integer], 0, "hits")})
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = resources.GetString("OleDbUpdateCommand2.CommandText")
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("title", System.Data.OleDb.OleDbType.VarWChar, 0, "title"), New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("hoplink", System.Data.OleDb.OleDbType.VarWChar, 0, "hoplink"), New System.Data.OleDb.OleDbParameter("category_id", System.Data.OleDb.OleDbType.[Integer], 0, "category_id"), New System.Data.OleDb.OleDbParameter("hits", System.Data.OleDb.OleDbType.[Integer], 0, "hits"), New System.Data.OleDb.OleDbParameter("Original_product_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "product_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_title", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "title", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_title", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "title", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_hoplink", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "hoplink", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_hoplink", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hoplink", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_category_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "category_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_category_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "category_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_hits", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "hits", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_hits", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hits", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = resources.GetString("OleDbDeleteCommand2.CommandText")
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_product_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "product_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_title", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "title", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_title", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "title", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_hoplink", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "hoplink", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_hoplink", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hoplink", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_category_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "category_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_category_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "category_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_hits", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "hits", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_hits", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hits", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDataAdapter3
        '
        Me.OleDbDataAdapter3.DeleteCommand = Me.OleDbDeleteCommand2
        Me.OleDbDataAdapter3.InsertCommand = Me.OleDbInsertCommand2
        Me.OleDbDataAdapter3.SelectCommand = Me.OleDbSelectCommand3
        Me.OleDbDataAdapter3.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "products", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("product_id", "product_id"), New System.Data.Common.DataColumnMapping("title", "title"), New System.Data.Common.DataColumnMapping("description", "description"), New System.Data.Common.DataColumnMapping("hoplink", "hoplink"), New System.Data.Common.DataColumnMapping("category_id", "category_id"), New System.Data.Common.DataColumnMapping("hits", "hits")})})
        Me.OleDbDataAdapter3.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Help"
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT products.product_id, products.title, products.description, products.hoplin" & _
            "k, products.category_id" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM favorites INNER JOIN prod" & _
            "ucts ON favorites.fav_code = products.product_id"
        Me.OleDbSelectCommand4.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO `products` (`title`, `description`, `hoplink`, `category_id`) VALUES " & _
            "(?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("title", System.Data.OleDb.OleDbType.VarWChar, 0, "title"), New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("hoplink", System.Data.OleDb.OleDbType.VarWChar, 0, "hoplink"), New System.Data.OleDb.OleDbParameter("category_id", System.Data.OleDb.OleDbType.[Integer], 0, "category_id")})
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = resources.GetString("OleDbUpdateCommand3.CommandText")
        Me.OleDbUpdateCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("title", System.Data.OleDb.OleDbType.VarWChar, 0, "title"), New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("hoplink", System.Data.OleDb.OleDbType.VarWChar, 0, "hoplink"), New System.Data.OleDb.OleDbParameter("category_id", System.Data.OleDb.OleDbType.[Integer], 0, "category_id"), New System.Data.OleDb.OleDbParameter("Original_product_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "product_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_title", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "title", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_title", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "title", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_hoplink", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "hoplink", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_hoplink", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hoplink", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_category_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "category_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_category_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "category_id", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = resources.GetString("OleDbDeleteCommand3.CommandText")
        Me.OleDbDeleteCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_product_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "product_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_title", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "title", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_title", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "title", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_hoplink", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "hoplink", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_hoplink", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hoplink", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_category_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "category_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_category_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "category_id", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDataAdapter4
        '
        Me.OleDbDataAdapter4.DeleteCommand = Me.OleDbDeleteCommand3
        Me.OleDbDataAdapter4.FillLoadOption = System.Data.LoadOption.PreserveChanges
        Me.OleDbDataAdapter4.InsertCommand = Me.OleDbInsertCommand3
        Me.OleDbDataAdapter4.SelectCommand = Me.OleDbSelectCommand4
        Me.OleDbDataAdapter4.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "products", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("product_id", "product_id"), New System.Data.Common.DataColumnMapping("title", "title"), New System.Data.Common.DataColumnMapping("description", "description"), New System.Data.Common.DataColumnMapping("hoplink", "hoplink"), New System.Data.Common.DataColumnMapping("category_id", "category_id")})})
        Me.OleDbDataAdapter4.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT * FROM hoplinks"
        Me.OleDbSelectCommand5.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO `hoplinks` (`nickname`, `url`) VALUES (?, ?)"
        Me.OleDbInsertCommand4.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("nickname", System.Data.OleDb.OleDbType.VarWChar, 0, "nickname"), New System.Data.OleDb.OleDbParameter("url", System.Data.OleDb.OleDbType.VarWChar, 0, "url")})
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE `hoplinks` SET `nickname` = ?, `url` = ? WHERE ((`nickname` = ?) AND (`url" & _
            "` = ?))"
        Me.OleDbUpdateCommand4.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("nickname", System.Data.OleDb.OleDbType.VarWChar, 0, "nickname"), New System.Data.OleDb.OleDbParameter("url", System.Data.OleDb.OleDbType.VarWChar, 0, "url"), New System.Data.OleDb.OleDbParameter("Original_nickname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nickname", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_url", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "url", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM `hoplinks` WHERE ((`nickname` = ?) AND (`url` = ?))"
        Me.OleDbDeleteCommand4.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_nickname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nickname", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_url", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "url", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDataAdapter5
        '
        Me.OleDbDataAdapter5.DeleteCommand = Me.OleDbDeleteCommand4
        Me.OleDbDataAdapter5.InsertCommand = Me.OleDbInsertCommand4
        Me.OleDbDataAdapter5.SelectCommand = Me.OleDbSelectCommand5
        Me.OleDbDataAdapter5.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "hoplinks", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("nickname", "nickname"), New System.Data.Common.DataColumnMapping("url", "url")})})
        Me.OleDbDataAdapter5.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'Oppset1
        '
        Me.Oppset1.DataSetName = "oppset"
        Me.Oppset1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Oppsub1
        '
        Me.Oppsub1.DataSetName = "oppsub"
        Me.Oppsub1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Product1
        '
        Me.Product1.DataSetName = "product"
        Me.Product1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Favo1
        '
        Me.Favo1.DataSetName = "favo"
        Me.Favo1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Affiliates1
        '
        Me.Affiliates1.DataSetName = "affiliates"
        Me.Affiliates1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'link
        '
        Me.link.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
                    Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.link.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenInner
        Me.link.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.link.ForeColor = System.Drawing.Color.Blue
        Me.link.Image = My.Resources.Resources.wi0126_24
        Me.link.IsLink = True
        Me.link.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.link.Name = "link"
        Me.link.Size = New System.Drawing.Size(20, 20)
        Me.link.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.AutoToolTip = True
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ToolStripStatusLabel1.BorderStyle = System.Windows.Forms.Border3DStyle.Bump
        Me.ToolStripStatusLabel1.Image = My.Resources.Resources.airball2
        Me.ToolStripStatusLabel1.IsLink = True
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(123, 20)
        Me.ToolStripStatusLabel1.Text = "Visit Example Hub"
        Me.ToolStripStatusLabel1.ToolTipText = "Visit examplehub.example "
        '
        'Lookup
        '
        Me.Lookup.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Lookup.Image = CType(resources.GetObject("Lookup.Image"), System.Drawing.Image)
        Me.Lookup.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Lookup.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Lookup.Name = "Lookup"
        Me.Lookup.Size = New System.Drawing.Size(28, 26)
        Me.Lookup.Text = "Lookup"
        '
        'favorite
        '
        Me.favorite.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.favorite.Image = CType(resources.GetObject("favorite.Image"), System.Drawing.Image)
        Me.favorite.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.favorite.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.favorite.Name = "favorite"
        Me.favorite.Size = New System.Drawing.Size(28, 26)
        Me.favorite.Text = "ToolStripButton1"
        Me.favorite.ToolTipText = "Add to my favorites"
        '
        'seefav
        '
        Me.seefav.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.seefav.Image = CType(resources.GetObject("seefav.Image"), System.Drawing.Image)
        Me.seefav.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.seefav.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.seefav.Name = "seefav"
        Me.seefav.Size = New System.Drawing.Size(28, 26)
        Me.seefav.Text = "Show my Favorites"
        '
        'customize
        '
        Me.customize.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.customize.Image = CType(resources.GetObject("customize.Image"), System.Drawing.Image)
        Me.customize.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.customize.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.customize.Name = "customize"
        Me.customize.Size = New System.Drawing.Size(28, 26)
        Me.customize.Text = "Create Affiliate Link"
        '
        'afflinks
        '
        Me.afflinks.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.afflinks.Image = My.Resources.Resources.wi0111_241
        Me.afflinks.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.afflinks.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.afflinks.Name = "afflinks"
        Me.afflinks.Size = New System.Drawing.Size(28, 26)
        Me.afflinks.Text = "ToolStripButton1"
        Me.afflinks.ToolTipText = "Show my affiliate links"
        '
        'Help
        '
        Me.Help.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Help.Image = CType(resources.GetObject("Help.Image"), System.Drawing.Image)
        Me.Help.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Help.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Help.Name = "Help"
        Me.Help.Size = New System.Drawing.Size(28, 26)
        Me.Help.Text = "Help/Contact"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(678, 504)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Splitter2)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Example Hub - Opportunity"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.Oppset1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Oppsub1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Product1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Favo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Affiliates1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents category As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents subcategory As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents favorite As System.Windows.Forms.ToolStripButton
    Friend WithEvents seefav As System.Windows.Forms.ToolStripButton
    Friend WithEvents keyword As System.Windows.Forms.ToolStripLabel
    Friend WithEvents searchkey As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Help As System.Windows.Forms.ToolStripButton
    Friend WithEvents customize As System.Windows.Forms.ToolStripButton
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter1 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents Oppset1 As opportunity.oppset
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter2 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Oppsub1 As opportunity.oppsub
    Friend WithEvents Lookup As System.Windows.Forms.ToolStripButton
    Friend WithEvents opportunities As System.Windows.Forms.CheckedListBox
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter3 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Product1 As opportunity.product
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents Splitter3 As System.Windows.Forms.Splitter
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents link As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OleDbCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter4 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Favo1 As opportunity.ProductsDataSet
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddToFavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowMyFavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveFromFavoritesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearMyFavoritesListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents afflinks As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDataAdapter5 As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Affiliates1 As opportunity.affiliates
    Friend WithEvents CreateAffiliateLinkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeSelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SelectAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents seehops As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel

End Class
