Partial Class Splash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btngo As System.Windows.Forms.Button
    Friend WithEvents btncancel As System.Windows.Forms.Button
    Friend WithEvents btncloseit As System.Windows.Forms.Button
    Friend WithEvents SqlDataAdapter1 As System.Data.SqlClient.SqlDataAdapter
    Friend WithEvents btnregisterdemo As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblcdkey As System.Windows.Forms.Label
    Friend WithEvents txtcdkey5 As System.Windows.Forms.TextBox
    Friend WithEvents txtcdkey4 As System.Windows.Forms.TextBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SqlSelectCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents txtcdkey3 As System.Windows.Forms.TextBox
    Friend WithEvents SqlInsertCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents txtcdkey2 As System.Windows.Forms.TextBox
    Friend WithEvents SqlUpdateCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents SqlDeleteCommand1 As System.Data.SqlClient.SqlCommand
    Friend WithEvents btnclose As System.Windows.Forms.Button
    Friend WithEvents lblmessage As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtcdkey1 As System.Windows.Forms.TextBox
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Splash))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SqlSelectCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.SqlInsertCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlUpdateCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlDeleteCommand1 = New System.Data.SqlClient.SqlCommand
        Me.SqlDataAdapter1 = New System.Data.SqlClient.SqlDataAdapter
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnregisterdemo = New System.Windows.Forms.Button
        Me.btncancel = New System.Windows.Forms.Button
        Me.btngo = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblcdkey = New System.Windows.Forms.Label
        Me.txtcdkey5 = New System.Windows.Forms.TextBox
        Me.txtcdkey4 = New System.Windows.Forms.TextBox
        Me.txtcdkey3 = New System.Windows.Forms.TextBox
        Me.txtcdkey2 = New System.Windows.Forms.TextBox
        Me.txtcdkey1 = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnclose = New System.Windows.Forms.Button
        Me.lblmessage = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.btncloseit = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 24)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(360, 104)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'SqlSelectCommand1
        '
        Me.SqlSelectCommand1.CommandText = "SELECT ClientID, FName, MName, LName, Email, PhoneTo, ServerID, CustomerID, CDKe" & _
            "y FROM MessageClient"
        Me.SqlSelectCommand1.Connection = Me.SqlConnection1
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = "workstation id=WORKSTATION1;packet size=4096;user id=dbuser;data source=""db.product-site.ex" & _
            "ample"";persist security info=False;initial catalog=MISANIX"
        '
        'SqlInsertCommand1
        '
        Me.SqlInsertCommand1.CommandText = "INSERT INTO MessageClient(FName, MName, LName, Email, PhoneTo, ServerID, Customer" & _
            "ID, CDKey) VALUES (@FName, @MName, @LName, @Email, @PhoneTo, @ServerID, @Custome" & _
            "rID, @CDKey); SELECT ClientID, FName, MName, LName, Email, PhoneTo, ServerID, Cu" & _
            "stomerID, CDKey FROM MessageClient WHERE (ClientID = @@IDENTITY)"
        Me.SqlInsertCommand1.Connection = Me.SqlConnection1
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FName", System.Data.SqlDbType.NVarChar, 50, "FName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MName", System.Data.SqlDbType.NVarChar, 50, "MName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LName", System.Data.SqlDbType.NVarChar, 50, "LName"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.NVarChar, 50, "Email"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PhoneTo", System.Data.SqlDbType.NVarChar, 50, "PhoneTo"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServerID", System.Data.SqlDbType.Int, 4, "ServerID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomerID", System.Data.SqlDbType.Int, 4, "CustomerID"))
        Me.SqlInsertCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CDKey", System.Data.SqlDbType.NVarChar, 50, "CDKey"))
        '
        'SqlUpdateCommand1
        '
        Me.SqlUpdateCommand1.CommandText = "UPDATE MessageClient SET FName = @FName, MName = @MName, LName = @LName, Email = " & _
            "@Email, PhoneTo = @PhoneTo, ServerID = @ServerID, CustomerID = @CustomerID, CDKe" & _
            "y = @CDKey WHERE (ClientID = @Original_ClientID) AND (CDKey = @Original_CDKey OR" & _
            " @Original_CDKey IS NULL AND CDKey IS NULL) AND (CustomerID = @Original_Custome" & _
            "rID OR @Original_CustomerID IS NULL AND CustomerID IS NULL) AND (Email = @Origin" & _
            "al_Email OR @Original_Email IS NULL AND Email IS NULL) AND (FName = @Original_F" & _
            "Name OR @Original_FName IS NULL AND FName IS NULL) AND (LName = @Original_LName" & _
            " OR @Original_LName IS NULL AND LName IS NULL) AND (MName = @Original_MName OR @" & _
            "Original_MName IS NULL AND MName IS NULL) AND (PhoneTo = @Original_PhoneTo OR @O" & _
            "riginal_PhoneTo IS NULL AND PhoneTo IS NULL) AND (ServerID = @Original_ServerID " & _
            "OR @Original_ServerID IS NULL AND ServerID IS NULL); SELECT ClientID, FName, MNa" & _
            "me, LName, Email, PhoneTo, ServerID, CustomerID, CDKey FROM MessageClient WHERE " & _
            "(ClientID = @ClientID)"
        Me.SqlUpdateCommand1.Connection = Me.SqlConnection1
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@FName", System.Data.SqlDbType.NVarChar, 50, "FName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@MName", System.Data.SqlDbType.NVarChar, 50, "MName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@LName", System.Data.SqlDbType.NVarChar, 50, "LName"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Email", System.Data.SqlDbType.NVarChar, 50, "Email"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@PhoneTo", System.Data.SqlDbType.NVarChar, 50, "PhoneTo"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ServerID", System.Data.SqlDbType.Int, 4, "ServerID"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CustomerID", System.Data.SqlDbType.Int, 4, "CustomerID"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@CDKey", System.Data.SqlDbType.NVarChar, 50, "CDKey"))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ClientID", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CDKey", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CDKey", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CustomerID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CustomerID", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Email", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_FName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FName", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LName", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MName", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PhoneTo", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PhoneTo", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ServerID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ServerID", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlUpdateCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@ClientID", System.Data.SqlDbType.BigInt, 8, "ClientID"))
        '
        'SqlDeleteCommand1
        '
        Me.SqlDeleteCommand1.CommandText = "DELETE FROM MessageClient WHERE (ClientID = @Original_ClientID) AND (CDKey = @Or" & _
            "iginal_CDKey OR @Original_CDKey IS NULL AND CDKey IS NULL) AND (CustomerID = @Or" & _
            "iginal_CustomerID OR @Original_CustomerID IS NULL AND CustomerID IS NULL) AND (E" & _
            "mail = @Original_Email OR @Original_Email IS NULL AND Email IS NULL) AND (FName " & _
            "= @Original_FName OR @Original_FName IS NULL AND FName IS NULL) AND (LName = @Or" & _
            "iginal_LName OR @Original_LName IS NULL AND LName IS NULL) AND (MName = @Origina" & _
            "l_MName OR @Original_MName IS NULL AND MName IS NULL) AND (PhoneTo = @Original_P" & _
            "honeTo OR @Original_PhoneTo IS NULL AND PhoneTo IS NULL) AND (ServerID = @Origina" & _
            "l_ServerID OR @Original_ServerID IS NULL AND ServerID IS NULL)"
        Me.SqlDeleteCommand1.Connection = Me.SqlConnection1
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ClientID", System.Data.SqlDbType.BigInt, 8, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ClientID", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CDKey", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CDKey", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_CustomerID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "CustomerID", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_Email", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Email", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_FName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "FName", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_LName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "LName", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_MName", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "MName", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_PhoneTo", System.Data.SqlDbType.NVarChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "PhoneTo", System.Data.DataRowVersion.Original, Nothing))
        Me.SqlDeleteCommand1.Parameters.Add(New System.Data.SqlClient.SqlParameter("@Original_ServerID", System.Data.SqlDbType.Int, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ServerID", System.Data.DataRowVersion.Original, Nothing))
        '
        'SqlDataAdapter1
        '
        Me.SqlDataAdapter1.DeleteCommand = Me.SqlDeleteCommand1
        Me.SqlDataAdapter1.InsertCommand = Me.SqlInsertCommand1
        Me.SqlDataAdapter1.SelectCommand = Me.SqlSelectCommand1
        Me.SqlDataAdapter1.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "MessageClient", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ClientID", "ClientID"), New System.Data.Common.DataColumnMapping("FName", "FName"), New System.Data.Common.DataColumnMapping("MName", "MName"), New System.Data.Common.DataColumnMapping("LName", "LName"), New System.Data.Common.DataColumnMapping("Email", "Email"), New System.Data.Common.DataColumnMapping("PhoneTo", "PhoneTo"), New System.Data.Common.DataColumnMapping("ServerID", "ServerID"), New System.Data.Common.DataColumnMapping("CustomerID", "CustomerID"), New System.Data.Common.DataColumnMapping("CDKey", "CDKey")})})
        Me.SqlDataAdapter1.UpdateCommand = Me.SqlUpdateCommand1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnregisterdemo)
        Me.Panel1.Controls.Add(Me.btncancel)
        Me.Panel1.Controls.Add(Me.btngo)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.lblcdkey)
        Me.Panel1.Controls.Add(Me.txtcdkey5)
        Me.Panel1.Controls.Add(Me.txtcdkey4)
        Me.Panel1.Controls.Add(Me.txtcdkey3)
        Me.Panel1.Controls.Add(Me.txtcdkey2)
        Me.Panel1.Controls.Add(Me.txtcdkey1)
        Me.Panel1.Location = New System.Drawing.Point(8, 112)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(368, 112)
        Me.Panel1.TabIndex = 0
        '
        'btnregisterdemo
        '
        Me.btnregisterdemo.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnregisterdemo.Location = New System.Drawing.Point(10, 88)
        Me.btnregisterdemo.Name = "btnregisterdemo"
        Me.btnregisterdemo.Size = New System.Drawing.Size(166, 19)
        Me.btnregisterdemo.TabIndex = 9
        Me.btnregisterdemo.Text = "Don't have a Key. Try it FREE!!"
        '
        'btncancel
        '
        Me.btncancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btncancel.Location = New System.Drawing.Point(211, 88)
        Me.btncancel.Name = "btncancel"
        Me.btncancel.Size = New System.Drawing.Size(64, 20)
        Me.btncancel.TabIndex = 7
        Me.btncancel.Text = "&Cancel"
        '
        'btngo
        '
        Me.btngo.Location = New System.Drawing.Point(296, 88)
        Me.btngo.Name = "btngo"
        Me.btngo.Size = New System.Drawing.Size(64, 20)
        Me.btngo.TabIndex = 8
        Me.btngo.Text = "&Go"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please enter your Key Code that was provided to you when opening your account"
        '
        'lblcdkey
        '
        Me.lblcdkey.Font = New System.Drawing.Font("Tahoma", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcdkey.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblcdkey.Location = New System.Drawing.Point(4, 58)
        Me.lblcdkey.Name = "lblcdkey"
        Me.lblcdkey.Size = New System.Drawing.Size(72, 16)
        Me.lblcdkey.TabIndex = 1
        Me.lblcdkey.Text = "Key Code"
        '
        'txtcdkey5
        '
        Me.txtcdkey5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcdkey5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcdkey5.ForeColor = System.Drawing.Color.Gray
        Me.txtcdkey5.Location = New System.Drawing.Point(305, 58)
        Me.txtcdkey5.MaxLength = 4
        Me.txtcdkey5.Name = "txtcdkey5"
        Me.txtcdkey5.Size = New System.Drawing.Size(56, 21)
        Me.txtcdkey5.TabIndex = 6
        Me.txtcdkey5.Text = ""
        '
        'txtcdkey4
        '
        Me.txtcdkey4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcdkey4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcdkey4.ForeColor = System.Drawing.Color.Gray
        Me.txtcdkey4.Location = New System.Drawing.Point(248, 58)
        Me.txtcdkey4.MaxLength = 4
        Me.txtcdkey4.Name = "txtcdkey4"
        Me.txtcdkey4.Size = New System.Drawing.Size(56, 21)
        Me.txtcdkey4.TabIndex = 5
        Me.txtcdkey4.Text = ""
        '
        'txtcdkey3
        '
        Me.txtcdkey3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcdkey3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcdkey3.ForeColor = System.Drawing.Color.Gray
        Me.txtcdkey3.Location = New System.Drawing.Point(191, 58)
        Me.txtcdkey3.MaxLength = 4
        Me.txtcdkey3.Name = "txtcdkey3"
        Me.txtcdkey3.Size = New System.Drawing.Size(56, 21)
        Me.txtcdkey3.TabIndex = 4
        Me.txtcdkey3.Text = ""
        '
        'txtcdkey2
        '
        Me.txtcdkey2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcdkey2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcdkey2.ForeColor = System.Drawing.Color.Gray
        Me.txtcdkey2.Location = New System.Drawing.Point(134, 58)
        Me.txtcdkey2.MaxLength = 4
        Me.txtcdkey2.Name = "txtcdkey2"
        Me.txtcdkey2.Size = New System.Drawing.Size(56, 21)
        Me.txtcdkey2.TabIndex = 3
        Me.txtcdkey2.Text = ""
        '
        'txtcdkey1
        '
        Me.txtcdkey1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtcdkey1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtcdkey1.ForeColor = System.Drawing.Color.Gray
        Me.txtcdkey1.Location = New System.Drawing.Point(77, 58)
        Me.txtcdkey1.MaxLength = 4
        Me.txtcdkey1.Name = "txtcdkey1"
        Me.txtcdkey1.Size = New System.Drawing.Size(56, 21)
        Me.txtcdkey1.TabIndex = 2
        Me.txtcdkey1.Text = ""
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnclose)
        Me.Panel2.Controls.Add(Me.lblmessage)
        Me.Panel2.Location = New System.Drawing.Point(104, 120)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(184, 80)
        Me.Panel2.TabIndex = 1
        '
        'btnclose
        '
        Me.btnclose.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnclose.Location = New System.Drawing.Point(128, 56)
        Me.btnclose.Name = "btnclose"
        Me.btnclose.Size = New System.Drawing.Size(48, 16)
        Me.btnclose.TabIndex = 1
        Me.btnclose.Text = "Close"
        '
        'lblmessage
        '
        Me.lblmessage.AutoSize = True
        Me.lblmessage.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblmessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblmessage.Location = New System.Drawing.Point(56, 16)
        Me.lblmessage.Name = "lblmessage"
        Me.lblmessage.Size = New System.Drawing.Size(70, 16)
        Me.lblmessage.TabIndex = 0
        Me.lblmessage.Text = "Please Wait..."
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(8, 224)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(352, 30)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Copyright © 2005 TorreNix Software Solutions. All rights reserved."
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Outlook Envoy www.product-site.example"
        Me.NotifyIcon1.Visible = True
        '
        'btncloseit
        '
        Me.btncloseit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btncloseit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btncloseit.Location = New System.Drawing.Point(358, 0)
        Me.btncloseit.Name = "btncloseit"
        Me.btncloseit.Size = New System.Drawing.Size(32, 16)
        Me.btncloseit.TabIndex = 3
        Me.btncloseit.Text = "X"
        '
        'Splash
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(390, 238)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.btncloseit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Splash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
