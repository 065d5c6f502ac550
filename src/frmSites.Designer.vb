<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSites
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSites))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Yellow
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 24
        Me.ListBox1.Items.AddRange(New Object() {"1-800-petmeds", "123InkJets", "123Print", "1800-pools.com", "A Pea in the Pod", "ABC Distributing", "ABCmouse.com", "ACE Hardware", "Advance Auto Parts", "Amazon Books & Compters", "Anna's Linens", "Auto Parts Warehouse", "AutoAnything", "Avenue.com", "Baby Earth", "Banana Republic", "Bare Necessities", "Barnes & Noble", "BassPro.com", "BeallsFlorida.com", "Bed Bath & Beyond", "BedHead Pajamas", "Best Buy", "Best Western", "BiggerBooks.com", "Bird.com", "Blooms Today", "BookCloseouts.com", "BookIt.com", "BrookStone", "BuyCostumes.com", "CampingWorld", "Candlewood Suites", "Carbonite Online Backup", "Carrot Ink", "Carter's", "Celebrate Express", "Champion Catalog.com", "Cheap Cycle Parts", "CheapCaribbean.com", "Checks In The Mail", "Chegg", "Cherry Moon Farms", "Chico's", "ChoiveHotels", "Coach USA", "Coffee's Of Hawaii", "CoffeeForLess", "Constant Contact", "Corel.com", "Country Inns & Suites", "Crabtree & Evelyn", "Crowne Plaza Hotels & Resorts", "CruiseDirect", "Delias", "Dell", "Dennis Kirk", "Destination Maternity", "DHR (Discount Hotel Reservations)", "Diapers.com", "Dick Blick Art Materials", "Dillards", "Directv", "Discount School Supplies", "Discover it® (14 Months)", "Disney Store", "Dog.com", "Dollar General", "Drugstore.com", "Dutch Gardens", "Emedco", "Expedia", "Fabric.com", "Fairmont Hotels & Resorts", "FamilyChristian.com", "Famous Footware", "Ferret.com", "Fish.com", "Flight Network", "Florsheim Shoes", "Foot Locker", "ForTeachersOnly.com", "Fossil", "FranklinCovey", "FTD", "Funjet Vacations", "GameFly", "Gap", "Gardener's Supply Company", "Ghirardelli Chocolate", "Global Equipment Company", "Go Daddy", "Golfsmith", "GoToMeeting", "Guitar Center", "H&R Block At Home", "Hammacher Schlemmer", "Hanes", "Harry & David", "Hobby Tron", "Holabird Sports", "Holiday Inn Express", "Holiday Inn Hotels & Resorts", "Home Depot", "Hooked On Phonics", "Horse.com", "Hotel Indigo", "Hotels.com", "Hotwire", "IHG (InterContinental Hotels Group)", "InterContinental Hotels & Resorts", "Intuit Websites", "IPOWER WEB HOSTING", "ITunes", "J&R Computer & Music World", "Jake Wilson", "JCPenny", "JCWhitney.com", "Jelly Belly", "JetBlue Airways", "JoAnn.com", "Justice", "KaTom", "Kmart.com", "Kolh's", "Lands' End", "Learning A-Z", "Lego", "Lillian Vernon", "Little Giant Ladders", "Little Tikes", "Lord & Taylor", "Lowe's", "Lucky Brand", "Luggage Online", "Lumber Liquidators", "MacMall", "Macys.com", "Magazines.com", "Magic Cabin", "Maijer", "Maurices", "Megamotormadness", "Mikasa & Company", "Mission Restaurant Supply", "Motherhood Maternity", "Motorcycle Superstore", "MrsFields.com", "Mucician's Friend", "Music123", "MusicNotes.com", "My M&M's", "Netflix", "Newegg", "Nordstrom", "NorthernTool.com", "Norton Antivirus (Symantec)", "Office Depot", "Office Max", "Old Navy", "OmahaSteaks.com", "Oriental Trading Company", "OshKosh B'gosh", "Otel.com", "Overstock.com", "Parl Plazas Hotels", "Parts Train", "Payless", "Personal Concepts", "Personal Creations", "Petco", "Petfood.com", "Plow & Hearth", "Priceline", "ProFlowers", "Raddison Hotels", "Rakuten.com Shopping (formerly Buy.com)", "Reading Eggs", "Resteraunt.com", "Rhyme University", "Rockler Woodworking & Hardware", "RockyMountainATVMC", "Rossetta Stone" & Global.Microsoft.VisualBasic.ChrW(9), "SafteyGlassesUSA.com", "Salt Life", "Sam's Club", "Sam Ash", "Sandals & Beaches Resorts", "Scrubs & Beyond", "Sears", "SeaWorld Parks", "Seton", "Shoes.com", "ShutterFly.com", "Sierra Trading Post", "Simply Youth Ministry", "Sirius Satellite Radio", "Sky Mall", "Soffe", "Southwest Airlines Vacations", "Sports Authority", "Stamps.com", "Staples Copy & Print", "Staples.com", "Starbucks", "State Line Tack", "Staybridge Suites", "Stock Yards", "Stride Rite", "Stumps Party", "Successaries.com", "Sun & Ski Sports", "Swiss Army Products", "Tabasco.com", "TACA Airlines", "Target", "Teavana", "Textbooks.com", "The Childrens Place", "The Popcorn Factory", "The Scholastic Store Online", "ThinkGeek.com", "Thompson Cigar", "TicketNetwork.com", "TigerDirect", "Tire Rack", "TJ Formal", "Tractor Supply Company", "Travelocity", "TurboTax", "Under Armour", "Vayama", "Vistaprint", "Walgreens", "Walmart", "Water.com", "West Marine", "Westin Hotels & Resorts", "Wine.com"})
        Me.ListBox1.Location = New System.Drawing.Point(1, -3)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(562, 316)
        Me.ListBox1.Sorted = True
        Me.ListBox1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(157, 324)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(189, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Double Click Links To Go To Website:"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(473, 319)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmSites
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 346)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSites"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shop at these Fine Websites!"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
