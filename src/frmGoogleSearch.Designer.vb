<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGoogleSearch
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGoogleSearch))
        Me.pnlGOOGLE_Search = New System.Windows.Forms.Panel()
        Me.brwGoogleMovies = New braneDor.MyWebBrowser()
        Me.GOOGLE_ScrollBar = New System.Windows.Forms.VScrollBar()
        Me.TS_GOOGLE_BOTTOM = New System.Windows.Forms.ToolStrip()
        Me.btnToggleGooglePanel = New System.Windows.Forms.ToolStripButton()
        Me.btnClose = New System.Windows.Forms.ToolStripButton()
        Me.btnRefreshGOOGLE_Movies = New System.Windows.Forms.ToolStripButton()
        Me.GOOGLE_TITLE = New System.Windows.Forms.ToolStripLabel()
        Me.cmbSelectSupportedSite = New System.Windows.Forms.ToolStripComboBox()
        Me.lblSearchPrompt = New System.Windows.Forms.ToolStripLabel()
        Me.cmbGOOGLE_Actors = New System.Windows.Forms.ToolStripComboBox()
        Me.cmbGOOGLE_Actresses = New System.Windows.Forms.ToolStripComboBox()
        Me.cmbGOOGLE_Directors = New System.Windows.Forms.ToolStripComboBox()
        Me.cmbGOOGLE_Genre = New System.Windows.Forms.ToolStripComboBox()
        Me.cmbGOOGLE_Top250IMDB_Movies = New System.Windows.Forms.ToolStripComboBox()
        Me.cmbYear = New System.Windows.Forms.ToolStripComboBox()
        Me.btnGOOGLE_NEW_PARAM_SEARCH = New System.Windows.Forms.ToolStripButton()
        Me.txtGOOGLE_LINK_STRING = New System.Windows.Forms.ToolStripTextBox()
        Me.btnGOOGLE_RETRY = New System.Windows.Forms.ToolStripButton()
        Me.timAlign = New System.Windows.Forms.Timer(Me.components)
        Me.pnlGOOGLE_Search.SuspendLayout()
        Me.TS_GOOGLE_BOTTOM.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlGOOGLE_Search
        '
        Me.pnlGOOGLE_Search.BackColor = System.Drawing.Color.Black
        Me.pnlGOOGLE_Search.Controls.Add(Me.brwGoogleMovies)
        Me.pnlGOOGLE_Search.Controls.Add(Me.GOOGLE_ScrollBar)
        Me.pnlGOOGLE_Search.Controls.Add(Me.TS_GOOGLE_BOTTOM)
        Me.pnlGOOGLE_Search.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlGOOGLE_Search.Location = New System.Drawing.Point(0, 0)
        Me.pnlGOOGLE_Search.Name = "pnlGOOGLE_Search"
        Me.pnlGOOGLE_Search.Size = New System.Drawing.Size(1008, 310)
        Me.pnlGOOGLE_Search.TabIndex = 36
        '
        'brwGoogleMovies
        '
        Me.brwGoogleMovies.Dock = System.Windows.Forms.DockStyle.Fill
        Me.brwGoogleMovies.Location = New System.Drawing.Point(17, 25)
        Me.brwGoogleMovies.MinimumSize = New System.Drawing.Size(20, 20)
        Me.brwGoogleMovies.Name = "brwGoogleMovies"
        Me.brwGoogleMovies.ScriptErrorsSuppressed = True
        Me.brwGoogleMovies.Size = New System.Drawing.Size(991, 285)
        Me.brwGoogleMovies.TabIndex = 54
        Me.brwGoogleMovies.Url = New System.Uri("", System.UriKind.Relative)
        Me.brwGoogleMovies.Visible = False
        '
        'GOOGLE_ScrollBar
        '
        Me.GOOGLE_ScrollBar.Cursor = System.Windows.Forms.Cursors.NoMoveVert
        Me.GOOGLE_ScrollBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.GOOGLE_ScrollBar.LargeChange = 1
        Me.GOOGLE_ScrollBar.Location = New System.Drawing.Point(0, 25)
        Me.GOOGLE_ScrollBar.Maximum = 600
        Me.GOOGLE_ScrollBar.Minimum = 1
        Me.GOOGLE_ScrollBar.Name = "GOOGLE_ScrollBar"
        Me.GOOGLE_ScrollBar.Size = New System.Drawing.Size(17, 285)
        Me.GOOGLE_ScrollBar.TabIndex = 56
        Me.GOOGLE_ScrollBar.Value = 135
        '
        'TS_GOOGLE_BOTTOM
        '
        Me.TS_GOOGLE_BOTTOM.BackColor = System.Drawing.Color.DodgerBlue
        Me.TS_GOOGLE_BOTTOM.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TS_GOOGLE_BOTTOM.CanOverflow = False
        Me.TS_GOOGLE_BOTTOM.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TS_GOOGLE_BOTTOM.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TS_GOOGLE_BOTTOM.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnToggleGooglePanel, Me.btnClose, Me.btnRefreshGOOGLE_Movies, Me.GOOGLE_TITLE, Me.cmbSelectSupportedSite, Me.lblSearchPrompt, Me.cmbGOOGLE_Actors, Me.cmbGOOGLE_Actresses, Me.cmbGOOGLE_Directors, Me.cmbGOOGLE_Genre, Me.cmbGOOGLE_Top250IMDB_Movies, Me.cmbYear, Me.btnGOOGLE_NEW_PARAM_SEARCH, Me.txtGOOGLE_LINK_STRING, Me.btnGOOGLE_RETRY})
        Me.TS_GOOGLE_BOTTOM.Location = New System.Drawing.Point(0, 0)
        Me.TS_GOOGLE_BOTTOM.Name = "TS_GOOGLE_BOTTOM"
        Me.TS_GOOGLE_BOTTOM.Size = New System.Drawing.Size(1008, 25)
        Me.TS_GOOGLE_BOTTOM.TabIndex = 55
        '
        'btnToggleGooglePanel
        '
        Me.btnToggleGooglePanel.BackColor = System.Drawing.Color.Black
        Me.btnToggleGooglePanel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnToggleGooglePanel.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnToggleGooglePanel.ForeColor = System.Drawing.Color.White
        Me.btnToggleGooglePanel.Image = Global.braneDor.My.Resources.Resources.FLASHDOWN
        Me.btnToggleGooglePanel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnToggleGooglePanel.Name = "btnToggleGooglePanel"
        Me.btnToggleGooglePanel.Size = New System.Drawing.Size(23, 22)
        Me.btnToggleGooglePanel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnToggleGooglePanel.ToolTipText = "TOGGLE GOOGLE PANEL SITE SEARCH LINK VISIBILITY "
        Me.btnToggleGooglePanel.Visible = False
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Black
        Me.btnClose.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnClose.Image = Global.braneDor.My.Resources.Resources.Delete16
        Me.btnClose.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClose.Name = "btnClose"
        Me.btnClose.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnClose.Size = New System.Drawing.Size(23, 22)
        Me.btnClose.Text = "ToolStripButton1"
        Me.btnClose.ToolTipText = "Hide Google Search & Play"
        '
        'btnRefreshGOOGLE_Movies
        '
        Me.btnRefreshGOOGLE_Movies.BackColor = System.Drawing.Color.Black
        Me.btnRefreshGOOGLE_Movies.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnRefreshGOOGLE_Movies.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnRefreshGOOGLE_Movies.ForeColor = System.Drawing.Color.White
        Me.btnRefreshGOOGLE_Movies.Image = CType(resources.GetObject("btnRefreshGOOGLE_Movies.Image"), System.Drawing.Image)
        Me.btnRefreshGOOGLE_Movies.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnRefreshGOOGLE_Movies.ImageTransparentColor = System.Drawing.Color.White
        Me.btnRefreshGOOGLE_Movies.Margin = New System.Windows.Forms.Padding(3, 1, 0, 2)
        Me.btnRefreshGOOGLE_Movies.Name = "btnRefreshGOOGLE_Movies"
        Me.btnRefreshGOOGLE_Movies.Size = New System.Drawing.Size(57, 22)
        Me.btnRefreshGOOGLE_Movies.Text = "RELOAD"
        Me.btnRefreshGOOGLE_Movies.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.btnRefreshGOOGLE_Movies.ToolTipText = "Refresh Google Frame"
        '
        'GOOGLE_TITLE
        '
        Me.GOOGLE_TITLE.BackColor = System.Drawing.Color.Black
        Me.GOOGLE_TITLE.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GOOGLE_TITLE.ForeColor = System.Drawing.Color.White
        Me.GOOGLE_TITLE.Name = "GOOGLE_TITLE"
        Me.GOOGLE_TITLE.Size = New System.Drawing.Size(149, 22)
        Me.GOOGLE_TITLE.Text = "GOOGLE Search && Play"
        '
        'cmbSelectSupportedSite
        '
        Me.cmbSelectSupportedSite.AutoCompleteCustomSource.AddRange(New String() {"viooz.ac", "VEEHD.COM", "LEVIDIA.CH", "MEGASHARE.INFO", "IMDB.COM"})
        Me.cmbSelectSupportedSite.BackColor = System.Drawing.Color.Black
        Me.cmbSelectSupportedSite.ForeColor = System.Drawing.Color.White
        Me.cmbSelectSupportedSite.Items.AddRange(New Object() {"VEEHD.COM", "viooz.ac"})
        Me.cmbSelectSupportedSite.Name = "cmbSelectSupportedSite"
        Me.cmbSelectSupportedSite.Size = New System.Drawing.Size(90, 25)
        Me.cmbSelectSupportedSite.Text = "VEEHD.COM"
        '
        'lblSearchPrompt
        '
        Me.lblSearchPrompt.ForeColor = System.Drawing.Color.White
        Me.lblSearchPrompt.Name = "lblSearchPrompt"
        Me.lblSearchPrompt.Size = New System.Drawing.Size(36, 22)
        Me.lblSearchPrompt.Text = "Find: "
        '
        'cmbGOOGLE_Actors
        '
        Me.cmbGOOGLE_Actors.AutoCompleteCustomSource.AddRange(New String() {"Jack Nicholson", "", "Marlon Brando", "", "Robert De Niro", "", "Al Pacino", "", "Daniel Day-Lewis", "", "Dustin Hoffman", "", "Tom Hanks", "", "Anthony Hopkins", "", "Paul Newman", "", "Denzel Washington", "", "Spencer Tracy", "", "Laurence Olivier", "", "Jack Lemmon", "", "Michael Caine", "", "Gene Hackman", "", "Robert Duvall", "", "Morgan Freeman", "", "Philip Seymour Hoffman", "", "Sean Penn", "", "Johnny Depp", "", "Jeff Bridges", "", "James Stewart", "", "Gregory Peck", "", "Ben Kingsley", "", "Leonardo DiCaprio", "", "Tommy Lee Jones", "", "Robin Williams", "", "Alec Guinness", "", "Kevin Spacey", "", "Geoffrey Rush", "", "Russell Crowe", "", "Javier Bardem", "", "Humphrey Bogart", "", "Clark Gable", "", "George C. Scott", "", "Gary Cooper", "", "Jason Robards", "", "Peter Finch", "", "Charles Chaplin", "", "James Cagney", "", "Henry Fonda", "", "Burt Lancaster", "", "Kirk Douglas", "", "Cary Grant", "", "John Wayne", "", "Sidney Poitier", "", "Peter O'Toole", "", "Christopher Plummer", "", "Alan Arkin", "", "Samuel L. Jackson", "", "Sean Connery", "", "Christopher Walken", "", "Joe Pesci", "", "Heath Ledger", "", "Christoph Waltz", "", "Ralph Fiennes", "", "Jamie Foxx", "", "Colin Firth", "", "Joaquin Phoenix", "", "Harrison Ford", "", "Jon Voight", "", "Michael Douglas", "", "Tim Robbins", "", "Jeremy Irons", "", "Kevin Kline", "", "George Clooney", "", "Tom Cruise", "", "Matt Damon", "", "Christian Bale", "", "Forest Whitaker", "", "John Hurt", "", "Brad Pitt", "", "Ed Harris", "", "Cuba Gooding Jr.", "", "Edward Norton", "", "Nicolas Cage", "", "John Travolta", "", "Clint Eastwood", "", "James Dean", "", "Orson Welles", "", "Steve McQueen", "", "Charlton Heston", "", "Ian McKellen", "", "Richard Burton", "", "Liam Neeson", "", "Robert Redford", "", "Woody Allen", "", "John Huston", "", "John Malkovich", "", "Mickey Rourke", "", "Danny DeVito", "", "Bill Murray", "", "Mel Gibson", "", "Harvey Keitel", "", "Martin Sheen", "", "Gary Oldman", "", "Don Cheadle", "", "Buster Keaton", "", "John Goodman", "", "James Franco"})
        Me.cmbGOOGLE_Actors.BackColor = System.Drawing.Color.Black
        Me.cmbGOOGLE_Actors.ForeColor = System.Drawing.Color.White
        Me.cmbGOOGLE_Actors.Items.AddRange(New Object() {"**BOX OFFICE SORTED", "", "Adam Sandler ", "Al Pacino ", "Alan Rickman ", "Alec Baldwin ", "Anthony Hopkins ", "Antonio Banderas ", "Arnold Schwarzenegger ", "Ben Affleck ", "Ben Stiller ", "Benjamin Bratt ", "Bill Murray ", "Bill Paxton ", "Bill Pullman ", "Billy Dee Williams ", "Billy Zane ", "Brad Pitt ", "Bradley Cooper ", "Brendan Fraser ", "Bruce Willis ", "Channing Tatum ", "Chris O'Donnell ", "Chris Rock ", "Christian Bale ", "Christian Slater ", "Christopher Lee ", "Christopher Lloyd ", "Christopher Walken ", "Clint Eastwood ", "Colin Farrell ", "Colin Firth ", "Cuba Gooding Jr. ", "Dan Aykroyd ", "Daniel Craig ", "Daniel Radcliffe ", "Daniel Stern ", "Danny DeVito ", "Danny Glover ", "David Cross ", "Dennis Quaid ", "Denzel Washington ", "Don Cheadle ", "Dustin Hoffman ", "Dwayne Johnson ", "Ed Harris ", "Eddie Murphy ", "Elijah Wood ", "Eric Bana ", "Ewan McGregor ", "Gabriel Byrne ", "Gary Oldman ", "Gary Sinise ", "Gene Hackman ", "Geoffrey Rush ", "George Clooney ", "Harrison Ford ", "Hugh Grant ", "Hugh Jackman ", "Hugo Weaving ", "Ian McKellen ", "Jack Black ", "Jack Nicholson ", "Jackie Chan ", "Jake Gyllenhaal ", "James Earl Jones ", "James Franco ", "Jamie Foxx ", "Jason Bateman ", "Jason Statham ", "Jeff Daniels ", "Jeff Goldblum ", "Jeremy Irons ", "Jim Carrey ", "Joaquin Phoenix ", "Joe Pesci ", "John Cusack ", "John Malkovich ", "John Travolta ", "Johnny Depp ", "Jon Favreau ", "Jon Voight ", "Jonah Hill ", "Josh Hartnett ", "Jude Law ", "Judge Reinhold ", "Keanu Reeves ", "Kevin Bacon ", "Kevin Costner ", "Kevin Spacey ", "Kurt Russell ", "Laurence Fishburne ", "Leonardo DiCaprio ", "Liam Neeson ", "Macaulay Culkin ", "Mark Hamill ", "Mark Wahlberg ", "Matt Damon ", "Matthew Broderick ", "Matthew McConaughey ", "Mel Gibson ", "Michael Caine ", "Michael Clarke Duncan ", "Michael Douglas ", "Michael J. Fox ", "Michael Keaton ", "Mike Myers ", "Morgan Freeman ", "Nicolas Cage ", "Orlando Bloom ", "Owen Wilson ", "Patrick Stewart ", "Paul Rudd ", "Pierce Brosnan ", "Ralph Fiennes ", "Richard Dreyfuss ", "Richard Gere ", "Rick Moranis ", "Robert De Niro ", "Robert Downey Jr. ", "Robert Pattinson ", "Robin Williams ", "Rupert Everett ", "Russell Crowe ", "Ryan Gosling ", "Ryan Reynolds ", "Sam Worthington ", "Samuel L. Jackson ", "Sean Astin ", "Sean Bean ", "Sean Connery ", "Seth Rogen ", "Shia LaBeouf ", "Steve Buscemi ", "Steve Carell ", "Steve Martin ", "Sylvester Stallone ", "Tim Allen ", "Tobey Maguire ", "Tom Cruise ", "Tom Hanks ", "Tommy Lee Jones ", "Val Kilmer ", "Viggo Mortensen ", "Vin Diesel ", "Vince Vaughn ", "Will Ferrell ", "Will Smith ", "Willem Dafoe ", "Woody Harrelson ", "", "**MOST POPULAR", "", "Jack Nicholson", "", "Marlon Brando", "", "Robert De Niro", "", "Al Pacino", "", "Daniel Day-Lewis", "", "Dustin Hoffman", "", "Tom Hanks", "", "Anthony Hopkins", "", "Paul Newman", "", "Denzel Washington", "", "Spencer Tracy", "", "Laurence Olivier", "", "Jack Lemmon", "", "Michael Caine", "", "Gene Hackman", "", "Robert Duvall", "", "Morgan Freeman", "", "Philip Seymour Hoffman", "", "Sean Penn", "", "Johnny Depp", "", "Jeff Bridges", "", "James Stewart", "", "Gregory Peck", "", "Ben Kingsley", "", "Leonardo DiCaprio", "", "Tommy Lee Jones", "", "Robin Williams", "", "Alec Guinness", "", "Kevin Spacey", "", "Geoffrey Rush", "", "Russell Crowe", "", "Javier Bardem", "", "Humphrey Bogart", "", "Clark Gable", "", "George C. Scott", "", "Gary Cooper", "", "Jason Robards", "", "Peter Finch", "", "Charles Chaplin", "", "James Cagney", "", "Henry Fonda", "", "Burt Lancaster", "", "Kirk Douglas", "", "Cary Grant", "", "John Wayne", "", "Sidney Poitier", "", "Peter O'Toole", "", "Christopher Plummer", "", "Alan Arkin", "", "Samuel L. Jackson", "", "Sean Connery", "", "Christopher Walken", "", "Joe Pesci", "", "Heath Ledger", "", "Christoph Waltz", "", "Ralph Fiennes", "", "Jamie Foxx", "", "Colin Firth", "", "Joaquin Phoenix", "", "Harrison Ford", "", "Jon Voight", "", "Michael Douglas", "", "Tim Robbins", "", "Jeremy Irons", "", "Kevin Kline", "", "George Clooney", "", "Tom Cruise", "", "Matt Damon", "", "Christian Bale", "", "Forest Whitaker", "", "John Hurt", "", "Brad Pitt", "", "Ed Harris", "", "Cuba Gooding Jr.", "", "Edward Norton", "", "Nicolas Cage", "", "John Travolta", "", "Clint Eastwood", "", "James Dean", "", "Orson Welles", "", "Steve McQueen", "", "Charlton Heston", "", "Ian McKellen", "", "Richard Burton", "", "Liam Neeson", "", "Robert Redford", "", "Woody Allen", "", "John Huston", "", "John Malkovich", "", "Mickey Rourke", "", "Danny DeVito", "", "Bill Murray", "", "Mel Gibson", "", "Harvey Keitel", "", "Martin Sheen", "", "Gary Oldman", "", "Don Cheadle", "", "Buster Keaton", "", "John Goodman", "", "James Franco"})
        Me.cmbGOOGLE_Actors.Name = "cmbGOOGLE_Actors"
        Me.cmbGOOGLE_Actors.Size = New System.Drawing.Size(121, 25)
        Me.cmbGOOGLE_Actors.Text = "Actor"
        Me.cmbGOOGLE_Actors.ToolTipText = "Select an Actor"
        '
        'cmbGOOGLE_Actresses
        '
        Me.cmbGOOGLE_Actresses.AutoCompleteCustomSource.AddRange(New String() {"Jack Nicholson", "", "Marlon Brando", "", "Robert De Niro", "", "Al Pacino", "", "Daniel Day-Lewis", "", "Dustin Hoffman", "", "Tom Hanks", "", "Anthony Hopkins", "", "Paul Newman", "", "Denzel Washington", "", "Spencer Tracy", "", "Laurence Olivier", "", "Jack Lemmon", "", "Michael Caine", "", "Gene Hackman", "", "Robert Duvall", "", "Morgan Freeman", "", "Philip Seymour Hoffman", "", "Sean Penn", "", "Johnny Depp", "", "Jeff Bridges", "", "James Stewart", "", "Gregory Peck", "", "Ben Kingsley", "", "Leonardo DiCaprio", "", "Tommy Lee Jones", "", "Robin Williams", "", "Alec Guinness", "", "Kevin Spacey", "", "Geoffrey Rush", "", "Russell Crowe", "", "Javier Bardem", "", "Humphrey Bogart", "", "Clark Gable", "", "George C. Scott", "", "Gary Cooper", "", "Jason Robards", "", "Peter Finch", "", "Charles Chaplin", "", "James Cagney", "", "Henry Fonda", "", "Burt Lancaster", "", "Kirk Douglas", "", "Cary Grant", "", "John Wayne", "", "Sidney Poitier", "", "Peter O'Toole", "", "Christopher Plummer", "", "Alan Arkin", "", "Samuel L. Jackson", "", "Sean Connery", "", "Christopher Walken", "", "Joe Pesci", "", "Heath Ledger", "", "Christoph Waltz", "", "Ralph Fiennes", "", "Jamie Foxx", "", "Colin Firth", "", "Joaquin Phoenix", "", "Harrison Ford", "", "Jon Voight", "", "Michael Douglas", "", "Tim Robbins", "", "Jeremy Irons", "", "Kevin Kline", "", "George Clooney", "", "Tom Cruise", "", "Matt Damon", "", "Christian Bale", "", "Forest Whitaker", "", "John Hurt", "", "Brad Pitt", "", "Ed Harris", "", "Cuba Gooding Jr.", "", "Edward Norton", "", "Nicolas Cage", "", "John Travolta", "", "Clint Eastwood", "", "James Dean", "", "Orson Welles", "", "Steve McQueen", "", "Charlton Heston", "", "Ian McKellen", "", "Richard Burton", "", "Liam Neeson", "", "Robert Redford", "", "Woody Allen", "", "John Huston", "", "John Malkovich", "", "Mickey Rourke", "", "Danny DeVito", "", "Bill Murray", "", "Mel Gibson", "", "Harvey Keitel", "", "Martin Sheen", "", "Gary Oldman", "", "Don Cheadle", "", "Buster Keaton", "", "John Goodman", "", "James Franco"})
        Me.cmbGOOGLE_Actresses.BackColor = System.Drawing.Color.Black
        Me.cmbGOOGLE_Actresses.ForeColor = System.Drawing.Color.White
        Me.cmbGOOGLE_Actresses.Items.AddRange(New Object() {"**BOX OFFICE SORTED", "", "Alicia Silverstone ", "Amanda Seyfried ", "Amy Adams ", "Andie MacDowell ", "Angela Bassett ", "Angelina Jolie ", "Anna Faris ", "Anne Hathaway ", "Annette Bening ", "Annie Potts ", "Ashley Judd ", "Bette Midler ", "Bonnie Hunt ", "Cameron Diaz ", "Camilla Belle ", "Carla Gugino ", "Carmen Electra ", "Carrie Fisher ", "Cate Blanchett ", "Catherine O'Hara ", "Catherine Zeta-Jones ", "Charlize Theron ", "Christina Ricci ", "Courteney Cox ", "Dakota Fanning ", "Debra Winger ", "Demi Moore ", "Denise Richards ", "Diane Keaton ", "Diane Lane ", "Drew Barrymore ", "Elisabeth Shue ", "Elisha Cuthbert ", "Elizabeth Banks ", "Elizabeth Hurley ", "Elizabeth Perkins ", "Emma Stone ", "Emma Watson ", "Eva Mendes ", "Famke Janssen ", "Geena Davis ", "Glenn Close ", "Goldie Hawn ", "Gwyneth Paltrow ", "Halle Berry ", "Heather Graham ", "Helen Hunt ", "Helena Bonham Carter ", "Isla Fisher ", "Jada Pinkett ", "Jami Gertz ", "Jamie Lee Curtis ", "Jane Fonda ", "Jane Lynch ", "Jeanne Tripplehorn ", "Jennifer Aniston ", "Jennifer Connelly ", "Jennifer Garner ", "Jennifer Jason Leigh ", "Jennifer Lawrence ", "Jennifer Lopez ", "Jennifer Love Hewitt ", "Jennifer Tilly ", "Jessica Alba ", "Jessica Biel ", "Jessica Lange ", "Joan Cusack ", "Jodie Foster ", "Judi Dench ", "Julia Roberts ", "Julia Stiles ", "Julianne Moore ", "Julie Andrews ", "Kate Beckinsale ", "Kate Hudson ", "Kate Winslet ", "Katherine Heigl ", "Kathleen Quinlan ", "Kathy Bates ", "Katie Holmes ", "Keira Knightley ", "Keri Russell ", "Kim Basinger ", "Kirsten Dunst ", "Kirstie Alley ", "Kristen Bell ", "Kristen Stewart ", "Kristin Scott Thomas ", "Laura Dern ", "Laura Linney ", "Lea Thompson ", "Leslie Mann ", "Linda Hamilton ", "Lindsay Lohan ", "Liv Tyler ", "Lucy Liu ", "Madeleine Stowe ", "Madonna ", "Maggie Gyllenhaal ", "Malin Akerman ", "Margot Kidder ", "Maria Bello ", "Marisa Tomei ", "Mary Elizabeth Mastrantonio ", "Mary Steenburgen ", "Meg Ryan ", "Megan Fox ", "Meryl Streep ", "Michelle Monaghan ", "Michelle Pfeiffer ", "Michelle Rodriguez ", "Michelle Williams ", "Mila Kunis ", "Monica Bellucci ", "Nancy Travis ", "Naomi Watts ", "Natalie Portman ", "Neve Campbell ", "Nia Long ", "Nicole Kidman ", "Olivia Wilde ", "Penélope Cruz ", "Queen Latifah ", "Rachel McAdams ", "Rachel Weisz ", "Rebecca Romijn ", "Reese Witherspoon ", "Rene Russo ", "Renée Zellweger ", "Robin Wright ", "Rose Byrne ", "Rosie O'Donnell ", "Sally Field ", "Salma Hayek ", "Sandra Bullock ", "Sarah Jessica Parker ", "Sarah Michelle Gellar ", "Scarlett Johansson ", "Selma Blair ", "Shannon Elizabeth ", "Sharon Stone ", "Sigourney Weaver ", "Sophie Marceau ", "Susan Sarandon ", "Talia Shire ", "Tara Reid ", "Teri Garr ", "Thandie Newton ", "Tia Carrere ", "Tina Fey ", "Téa Leoni ", "Uma Thurman ", "Valeria Golino ", "Whoopi Goldberg ", "Winona Ryder ", "Zoe Saldana ", "", "**ALL TIME", "", "Meryl Streep", "", "Ingrid Bergman", "", "Vivien Leigh", "", "Bette Davis", "", "Jodie Foster", "", "Katharine Hepburn", "", "Elizabeth Taylor", "", "Kate Winslet", "", "Hilary Swank", "", "Naomi Watts", "", "Shirley MacLaine", "", "Natalie Portman", "", "Jennifer Connelly", "", "Susan Sarandon", "", "Charlize Theron", "", "Cate Blanchett", "", "Rachel Weisz", "", "Diane Lane", "", "Sharon Stone", "", "Scarlett Johansson", "", "Juliette Lewis", "", "Gwyneth Paltrow", "", "Helen Mirren", "", "Judi Dench", "", "Monica Bellucci", "", "Angelina Jolie", "", "Nicole Kidman", "", "Anjelica Huston", "", "Romy Schneider", "", "Ashley Judd", "", "Grace Kelly", "", "Patricia Clarkson", "", "Simone Signoret", "", "Isabelle Adjani", "", "Marion Cotillard", "", "Sigourney Weaver", "", "Jane Fonda", "", "Helen Hunt", "", "Frances McDormand", "", "Jessica Lange", "", "Catherine Deneuve", "", "Barbara Stanwyck", "", "Holly Hunter", "", "Kathy Bates", "", "Sissy Spacek", "", "Sally Field", "", "Diane Keaton", "", "Faye Dunaway", "", "PenÃ©lope Cruz", "", "Laura Dern", "", "Sophia Loren", "", "Ellen Burstyn", "", "Julie Christie", "", "Olivia de Havilland", "", "Greer Garson", "", "Helena Bonham Carter", "", "Geena Davis", "", "Audrey Tautou", "", "Rachel McAdams", "", "Tilda Swinton", "", "Elisabeth Shue", "", "Maggie Gyllenhaal", "", "Maria Bello", "", "Franka Potente", "", "Kristin Scott Thomas", "", "Barbra Streisand", "", "Juliette Binoche", "", "Kathleen Turner", "", "Lauren Bacall", "", "Ellen Barkin", "", "Shelley Winters", "", "Vanessa Redgrave", "", "Audrey Hepburn", "", "Greta Garbo", "", "Glenn Close", "", "Catherine Zeta-Jones", "", "Emmanuelle BÃ©art", "", "Marisa Tomei", "", "Geraldine Chaplin", "", "Jennifer Jason Leigh", "", "Birgit Minichmayr", "", "Deborah Kerr", "", "Julianne Moore", "", "Emmanuelle Seigner", "", "Isabelle Huppert", "", "Brittany Murphy", "", "Uma Thurman", "", "Michelle Pfeiffer", "", "Evan Rachel Wood", "", "Toni Collette", "", "Whoopi Goldberg", "", "Charlotte Rampling", "", "Demi Moore", "", "Sibel Kekilli", "", "Rita Hayworth", "", "Amanda Seyfried", "", "Sophie Marceau", "", "Victoria Abril", "", "Giulietta Masina", "", "Doris Day"})
        Me.cmbGOOGLE_Actresses.Name = "cmbGOOGLE_Actresses"
        Me.cmbGOOGLE_Actresses.Size = New System.Drawing.Size(121, 25)
        Me.cmbGOOGLE_Actresses.Text = "Actress"
        Me.cmbGOOGLE_Actresses.ToolTipText = "Select an Actress"
        '
        'cmbGOOGLE_Directors
        '
        Me.cmbGOOGLE_Directors.AutoCompleteCustomSource.AddRange(New String() {"Alfred Hitchcock", "", "Akira Kurosawa", "", "Martin Scorsese", "", "Ingmar Bergman", "", "Billy Wilder", "", "Steven Spielberg", "", "Charles Chaplin", "", "William Wyler", "", "Buster Keaton", "", "Luis BuÃ±uel", "", "Fritz Lang", "", "YasujirÃ´ Ozu", "", "Stanley Kubrick", "", "John Ford", "", "Howard Hawks", "", "Frank Capra", "", "George Cukor", "", "Woody Allen", "", "Christopher Nolan", "", "Satyajit Ray", "", "Quentin Tarantino", "", "Michael Curtiz", "", "Hayao Miyazaki", "", "Sidney Lumet", "", "John Huston", "", "Ertem Egilmez", "", "Clint Eastwood", "", "Francis Ford Coppola", "", "Ernst Lubitsch", "", "Kenji Mizoguchi", "", "David Lean", "", "Mervyn LeRoy", "", "FranÃ§ois Truffaut", "", "Peter Jackson", "", "Roman Polanski", "", "Orson Welles", "", "Sergio Leone", "", "Ethan Coen", "", "Elia Kazan", "", "Federico Fellini", "", "Jean Renoir", "", "Michael Powell", "", "Krzysztof Kieslowski", "", "Sam Wood", "", "Ridley Scott", "", "David Fincher", "", "Raoul Walsh", "", "Robert Wise", "", "Jan Svankmajer", "", "William A. Wellman", "", "King Vidor", "", "Alain Resnais", "", "Joseph L. Mankiewicz", "", "Edward F. Cline", "", "Luchino Visconti", "", "Leo McCarey", "", "Jean-Luc Godard", "", "Fred Zinnemann", "", "Yimou Zhang", "", "Tim Burton", "", "Masaki Kobayashi", "", "Vittorio De Sica", "", "Andrei Tarkovsky", "", "Mani Ratnam", "", "Jean-Pierre Melville", "", "James Cameron", "", "Mikio Naruse", "", "Robert Bresson", "", "Robert Zemeckis", "", "Terry Gilliam", "", "Milos Forman", "", "Rainer Werner Fassbinder", "", "Louis Malle", "", "Emeric Pressburger", "", "Josef von Sternberg", "", "Eric Rohmer", "", "Anthony Mann", "", "Mario Monicelli", "", "Michelangelo Antonioni", "", "Edmund Goulding", "", "Robert Altman", "", "Wim Wenders", "", "Leonid Gayday", "", "Henri-Georges Clouzot", "", "Georges MÃ©liÃ¨s", "", "Otto Preminger", "", "F.W. Murnau", "", "Andrzej Wajda", "", "Rob Reiner", "", "Asghar Farhadi", "", "David Lynch", "", "Frank Borzage", "", "Victor Fleming", "", "Roberto Rossellini", "", "Frank Darabont", "", "Kenji Misumi", "", "Abbas Kiarostami", "", "Ang Lee", "", "Preston Sturges", "", "Carol Reed", "", "ShÃ´hei Imamura", "", "D.W. Griffith", "", "Jules Dassin", "", "Ken Loach", "", "Sergei M. Eisenstein", "", "Richard Linklater", "", "Emir Kusturica", "", "Claude Chabrol", "", "Pedro AlmodÃ³var", "", "James Whale", "", "Marcel CarnÃ©", "", "John Frankenheimer", "", "Giuseppe Tornatore", "", "Kar Wai Wong", "", "Takeshi Kitano", "", "Nicholas Ray", "", "Don Siegel", "", "Jim Jarmusch", "", "Max OphÃ¼ls", "", "Carl Theodor Dreyer", "", "John Woo", "", "Vincente Minnelli", "", "W.S. Van Dyke", "", "Julien Duvivier", "", "Brian De Palma", "", "Robert Aldrich", "", "Hrishikesh Mukherjee", "", "Kinji Fukasaku", "", "Lee Unkrich", "", "Stanley Kramer", "", "William Dieterle", "", "YÃ´ji Yamada", "", "Richard Brooks", "", "Darren Aronofsky", "", "Aki KaurismÃ¤ki", "", "Danny Boyle", "", "John Sturges", "", "Lewis Milestone", "", "Chan-wook Park", "", "Jean-Pierre Jeunet", "", "Eldar Ryazanov", "", "Costa-Gavras", "", "Stanley Donen", "", "Jack Conway", "", "Kevin Macdonald", "", "Oliver Stone", "", "Cecil B. DeMille", "", "Blake Edwards", "", "Sam Peckinpah", "", "Robert Siodmak", "", "Peter Weir", "", "Mike Leigh", "", "Spike Lee", "", "Guy Ritchie", "", "John Lasseter", "", "Anatole Litvak", "", "John Cassavetes", "", "James W. Horne", "", "RenÃ© Clair", "", "AgnÃ¨s Varda", "", "Atif Yilmaz", "", "Mitchell Leisen", "", "Michael Mann", "", "Michael Haneke", "", "Peter Bogdanovich", "", "Pier Paolo Pasolini", "", "Arthur Penn", "", "Sergey Bondarchuk", "", "Theodoros Angelopoulos", "", "George Roy Hill", "", "Victor SjÃ¶strÃ¶m", "", "JirÃ" & ChrW(&HAD) & " Menzel", "", "Fred C. Newmeyer", "", "Douglas Sirk", "", "Edward Dmytryk", "", "Nikita Mikhalkov", "", "Clarence Brown", "", "Samuel Fuller", "", "Tom Tykwer", "", "Fatih Akin", "", "Yavuz Turgul", "", "Takashi Miike", "", "Jacques Tourneur", "", "John Cromwell", "", "Martin Ritt", "", "Paul Thomas Anderson", "", "Ron Howard", "", "Henry King", "", "Alan Parker", "", "Wes Anderson", "", "Anurag Kashyap", "", "George Lucas", "", "Lars von Trier", "", "Henry Hathaway", "", "Gus Van Sant", "", "Sam Mendes", "", "Kon Ichikawa", "", "Georgiy Daneliya", "", "Mike Nichols", "", "Alexander Mackendrick", "", "George Marshall", "", "Alfonso CuarÃ³n", "", "Franklin J. Schaffner", "", "Ki-duk Kim", "", "Jacques Becker", "", "Majid Majidi", "", "Pietro Germi", "", "Anthony Asquith", "", "Luc Besson", "", "John Carpenter", "", "Ettore Scola", "", "BÃ©la Tarr", "", "Georg Wilhelm Pabst", "", "Hirokazu Koreeda", "", "Norman Jewison", "", "Bernardo Bertolucci", "", "RenÃ© ClÃ©ment", "", "Frank Tashlin", "", "Steven Soderbergh", "", "Lloyd Bacon", "", "Lasse HallstrÃ¶m", "", "Cheh Chang", "", "William Keighley", "", "Hsiao-hsien Hou", "", "Hiroshi Teshigahara", "", "Isao Takahata", "", "Andy Wachowski", "", "Sam Raimi", "", "Tod Browning", "", "Tony Kaye", "", "Paul Verhoeven", "", "Charles Crichton", "", "Richard Fleischer", "", "Dino Risi", "", "Alejandro GonzÃ¡lez IÃ±Ã¡rritu", "", "Clyde Bruckman", "", "Bryan Singer", "", "Henry Koster", "", "Sydney Pollack", "", "Chia-Liang Liu", "", "Hideaki Anno", "", "Norman Taurog", "", "Brad Bird", "", "Edward Zwick", "", "William Friedkin", "", "Allan Dwan", "", "John Sayles", "", "Robert Mulligan", "", "Rajkumar Hirani", "", "David Cronenberg", ""})
        Me.cmbGOOGLE_Directors.BackColor = System.Drawing.Color.Black
        Me.cmbGOOGLE_Directors.ForeColor = System.Drawing.Color.White
        Me.cmbGOOGLE_Directors.Items.AddRange(New Object() {"Alfred Hitchcock", "", "Akira Kurosawa", "", "Martin Scorsese", "", "Ingmar Bergman", "", "Billy Wilder", "", "Steven Spielberg", "", "Charles Chaplin", "", "William Wyler", "", "Buster Keaton", "", "Luis BuÃ±uel", "", "Fritz Lang", "", "YasujirÃ´ Ozu", "", "Stanley Kubrick", "", "John Ford", "", "Howard Hawks", "", "Frank Capra", "", "George Cukor", "", "Woody Allen", "", "Christopher Nolan", "", "Satyajit Ray", "", "Quentin Tarantino", "", "Michael Curtiz", "", "Hayao Miyazaki", "", "Sidney Lumet", "", "John Huston", "", "Ertem Egilmez", "", "Clint Eastwood", "", "Francis Ford Coppola", "", "Ernst Lubitsch", "", "Kenji Mizoguchi", "", "David Lean", "", "Mervyn LeRoy", "", "FranÃ§ois Truffaut", "", "Peter Jackson", "", "Roman Polanski", "", "Orson Welles", "", "Sergio Leone", "", "Ethan Coen", "", "Elia Kazan", "", "Federico Fellini", "", "Jean Renoir", "", "Michael Powell", "", "Krzysztof Kieslowski", "", "Sam Wood", "", "Ridley Scott", "", "David Fincher", "", "Raoul Walsh", "", "Robert Wise", "", "Jan Svankmajer", "", "William A. Wellman", "", "King Vidor", "", "Alain Resnais", "", "Joseph L. Mankiewicz", "", "Edward F. Cline", "", "Luchino Visconti", "", "Leo McCarey", "", "Jean-Luc Godard", "", "Fred Zinnemann", "", "Yimou Zhang", "", "Tim Burton", "", "Masaki Kobayashi", "", "Vittorio De Sica", "", "Andrei Tarkovsky", "", "Mani Ratnam", "", "Jean-Pierre Melville", "", "James Cameron", "", "Mikio Naruse", "", "Robert Bresson", "", "Robert Zemeckis", "", "Terry Gilliam", "", "Milos Forman", "", "Rainer Werner Fassbinder", "", "Louis Malle", "", "Emeric Pressburger", "", "Josef von Sternberg", "", "Eric Rohmer", "", "Anthony Mann", "", "Mario Monicelli", "", "Michelangelo Antonioni", "", "Edmund Goulding", "", "Robert Altman", "", "Wim Wenders", "", "Leonid Gayday", "", "Henri-Georges Clouzot", "", "Georges MÃ©liÃ¨s", "", "Otto Preminger", "", "F.W. Murnau", "", "Andrzej Wajda", "", "Rob Reiner", "", "Asghar Farhadi", "", "David Lynch", "", "Frank Borzage", "", "Victor Fleming", "", "Roberto Rossellini", "", "Frank Darabont", "", "Kenji Misumi", "", "Abbas Kiarostami", "", "Ang Lee", "", "Preston Sturges", "", "Carol Reed", "", "ShÃ´hei Imamura", "", "D.W. Griffith", "", "Jules Dassin", "", "Ken Loach", "", "Sergei M. Eisenstein", "", "Richard Linklater", "", "Emir Kusturica", "", "Claude Chabrol", "", "Pedro AlmodÃ³var", "", "James Whale", "", "Marcel CarnÃ©", "", "John Frankenheimer", "", "Giuseppe Tornatore", "", "Kar Wai Wong", "", "Takeshi Kitano", "", "Nicholas Ray", "", "Don Siegel", "", "Jim Jarmusch", "", "Max OphÃ¼ls", "", "Carl Theodor Dreyer", "", "John Woo", "", "Vincente Minnelli", "", "W.S. Van Dyke", "", "Julien Duvivier", "", "Brian De Palma", "", "Robert Aldrich", "", "Hrishikesh Mukherjee", "", "Kinji Fukasaku", "", "Lee Unkrich", "", "Stanley Kramer", "", "William Dieterle", "", "YÃ´ji Yamada", "", "Richard Brooks", "", "Darren Aronofsky", "", "Aki KaurismÃ¤ki", "", "Danny Boyle", "", "John Sturges", "", "Lewis Milestone", "", "Chan-wook Park", "", "Jean-Pierre Jeunet", "", "Eldar Ryazanov", "", "Costa-Gavras", "", "Stanley Donen", "", "Jack Conway", "", "Kevin Macdonald", "", "Oliver Stone", "", "Cecil B. DeMille", "", "Blake Edwards", "", "Sam Peckinpah", "", "Robert Siodmak", "", "Peter Weir", "", "Mike Leigh", "", "Spike Lee", "", "Guy Ritchie", "", "John Lasseter", "", "Anatole Litvak", "", "John Cassavetes", "", "James W. Horne", "", "RenÃ© Clair", "", "AgnÃ¨s Varda", "", "Atif Yilmaz", "", "Mitchell Leisen", "", "Michael Mann", "", "Michael Haneke", "", "Peter Bogdanovich", "", "Pier Paolo Pasolini", "", "Arthur Penn", "", "Sergey Bondarchuk", "", "Theodoros Angelopoulos", "", "George Roy Hill", "", "Victor SjÃ¶strÃ¶m", "", "JirÃ" & ChrW(&HAD) & " Menzel", "", "Fred C. Newmeyer", "", "Douglas Sirk", "", "Edward Dmytryk", "", "Nikita Mikhalkov", "", "Clarence Brown", "", "Samuel Fuller", "", "Tom Tykwer", "", "Fatih Akin", "", "Yavuz Turgul", "", "Takashi Miike", "", "Jacques Tourneur", "", "John Cromwell", "", "Martin Ritt", "", "Paul Thomas Anderson", "", "Ron Howard", "", "Henry King", "", "Alan Parker", "", "Wes Anderson", "", "Anurag Kashyap", "", "George Lucas", "", "Lars von Trier", "", "Henry Hathaway", "", "Gus Van Sant", "", "Sam Mendes", "", "Kon Ichikawa", "", "Georgiy Daneliya", "", "Mike Nichols", "", "Alexander Mackendrick", "", "George Marshall", "", "Alfonso CuarÃ³n", "", "Franklin J. Schaffner", "", "Ki-duk Kim", "", "Jacques Becker", "", "Majid Majidi", "", "Pietro Germi", "", "Anthony Asquith", "", "Luc Besson", "", "John Carpenter", "", "Ettore Scola", "", "BÃ©la Tarr", "", "Georg Wilhelm Pabst", "", "Hirokazu Koreeda", "", "Norman Jewison", "", "Bernardo Bertolucci", "", "RenÃ© ClÃ©ment", "", "Frank Tashlin", "", "Steven Soderbergh", "", "Lloyd Bacon", "", "Lasse HallstrÃ¶m", "", "Cheh Chang", "", "William Keighley", "", "Hsiao-hsien Hou", "", "Hiroshi Teshigahara", "", "Isao Takahata", "", "Andy Wachowski", "", "Sam Raimi", "", "Tod Browning", "", "Tony Kaye", "", "Paul Verhoeven", "", "Charles Crichton", "", "Richard Fleischer", "", "Dino Risi", "", "Alejandro GonzÃ¡lez IÃ±Ã¡rritu", "", "Clyde Bruckman", "", "Bryan Singer", "", "Henry Koster", "", "Sydney Pollack", "", "Chia-Liang Liu", "", "Hideaki Anno", "", "Norman Taurog", "", "Brad Bird", "", "Edward Zwick", "", "William Friedkin", "", "Allan Dwan", "", "John Sayles", "", "Robert Mulligan", "", "Rajkumar Hirani", "", "David Cronenberg", ""})
        Me.cmbGOOGLE_Directors.Name = "cmbGOOGLE_Directors"
        Me.cmbGOOGLE_Directors.Size = New System.Drawing.Size(121, 25)
        Me.cmbGOOGLE_Directors.Text = "Director"
        Me.cmbGOOGLE_Directors.ToolTipText = "Select a Director"
        '
        'cmbGOOGLE_Genre
        '
        Me.cmbGOOGLE_Genre.AutoCompleteCustomSource.AddRange(New String() {"Jack Nicholson", "", "Marlon Brando", "", "Robert De Niro", "", "Al Pacino", "", "Daniel Day-Lewis", "", "Dustin Hoffman", "", "Tom Hanks", "", "Anthony Hopkins", "", "Paul Newman", "", "Denzel Washington", "", "Spencer Tracy", "", "Laurence Olivier", "", "Jack Lemmon", "", "Michael Caine", "", "Gene Hackman", "", "Robert Duvall", "", "Morgan Freeman", "", "Philip Seymour Hoffman", "", "Sean Penn", "", "Johnny Depp", "", "Jeff Bridges", "", "James Stewart", "", "Gregory Peck", "", "Ben Kingsley", "", "Leonardo DiCaprio", "", "Tommy Lee Jones", "", "Robin Williams", "", "Alec Guinness", "", "Kevin Spacey", "", "Geoffrey Rush", "", "Russell Crowe", "", "Javier Bardem", "", "Humphrey Bogart", "", "Clark Gable", "", "George C. Scott", "", "Gary Cooper", "", "Jason Robards", "", "Peter Finch", "", "Charles Chaplin", "", "James Cagney", "", "Henry Fonda", "", "Burt Lancaster", "", "Kirk Douglas", "", "Cary Grant", "", "John Wayne", "", "Sidney Poitier", "", "Peter O'Toole", "", "Christopher Plummer", "", "Alan Arkin", "", "Samuel L. Jackson", "", "Sean Connery", "", "Christopher Walken", "", "Joe Pesci", "", "Heath Ledger", "", "Christoph Waltz", "", "Ralph Fiennes", "", "Jamie Foxx", "", "Colin Firth", "", "Joaquin Phoenix", "", "Harrison Ford", "", "Jon Voight", "", "Michael Douglas", "", "Tim Robbins", "", "Jeremy Irons", "", "Kevin Kline", "", "George Clooney", "", "Tom Cruise", "", "Matt Damon", "", "Christian Bale", "", "Forest Whitaker", "", "John Hurt", "", "Brad Pitt", "", "Ed Harris", "", "Cuba Gooding Jr.", "", "Edward Norton", "", "Nicolas Cage", "", "John Travolta", "", "Clint Eastwood", "", "James Dean", "", "Orson Welles", "", "Steve McQueen", "", "Charlton Heston", "", "Ian McKellen", "", "Richard Burton", "", "Liam Neeson", "", "Robert Redford", "", "Woody Allen", "", "John Huston", "", "John Malkovich", "", "Mickey Rourke", "", "Danny DeVito", "", "Bill Murray", "", "Mel Gibson", "", "Harvey Keitel", "", "Martin Sheen", "", "Gary Oldman", "", "Don Cheadle", "", "Buster Keaton", "", "John Goodman", "", "James Franco"})
        Me.cmbGOOGLE_Genre.BackColor = System.Drawing.Color.Black
        Me.cmbGOOGLE_Genre.DropDownWidth = 100
        Me.cmbGOOGLE_Genre.ForeColor = System.Drawing.Color.White
        Me.cmbGOOGLE_Genre.Items.AddRange(New Object() {"Adventure ", "Animation ", "Biography ", "Crime ", "Drama ", "Family ", "Fantasy ", "Film-Noir ", "Horror ", "Musical ", "Mystery ", "Romance ", "Sci-Fi ", "Short ", "Thriller ", "War ", "Western"})
        Me.cmbGOOGLE_Genre.Name = "cmbGOOGLE_Genre"
        Me.cmbGOOGLE_Genre.Size = New System.Drawing.Size(75, 25)
        Me.cmbGOOGLE_Genre.Text = "Genre"
        Me.cmbGOOGLE_Genre.ToolTipText = "Select a Genre"
        '
        'cmbGOOGLE_Top250IMDB_Movies
        '
        Me.cmbGOOGLE_Top250IMDB_Movies.AutoCompleteCustomSource.AddRange(New String() {"The Shawshank Redemption (1994)", "The Godfather (1972)", "The Godfather: Part II (1974)", "Pulp Fiction (1994)", "The Good, the Bad and the Ugly (1966)", "The Dark Knight (2008)", "12 Angry Men (1957)", "Schindler's List (1993)", "The Lord of the Rings: The Return of the King (2003)", "Fight Club (1999)", "Star Wars: Episode V - The Empire Strikes Back (1980)", "The Lord of the Rings: The Fellowship of the Ring (2001)", "One Flew Over the Cuckoo's Nest (1975)", "Seven Samurai (1954)", "Goodfellas (1990)", "Inception (2010)", "Star Wars (1977)", "Forrest Gump (1994)", "The Matrix (1999)", "The Lord of the Rings: The Two Towers (2002)", "City of God (2002)", "The Silence of the Lambs (1991)", "Se7en (1995)", "Once Upon a Time in the West (1968)", "Casablanca (1942)", "The Usual Suspects (1995)", "Raiders of the Lost Ark (1981)", "Rear Window (1954)", "It's a Wonderful Life (1946)", "Psycho (1960)", "Léon: The Professional (1994)", "Sunset Blvd. (1950)", "American History X (1998)", "Apocalypse Now (1979)", "Terminator 2: Judgment Day (1991)", "Memento (2000)", "Saving Private Ryan (1998)", "City Lights (1931)", "Dr. Strangelove or: How I Learned to Stop Worrying and Love the Bomb (1964)", "Alien (1979)", "Modern Times (1936)", "Spirited Away (2001)", "North by Northwest (1959)", "Back to the Future (1985)", "Citizen Kane (1941)", "M (1931)", "The Pianist (2002)", "Life Is Beautiful (1997)", "The Shining (1980)", "Paths of Glory (1957)", "The Departed (2006)", "Vertigo (1958)", "American Beauty (1999)", "Double Indemnity (1944)", "Django Unchained (2012)", "The Dark Knight Rises (2012)", "Taxi Driver (1976)", "Aliens (1986)", "The Green Mile (1999)", "The Intouchables (2011)", "Gladiator (2000)", "WALL·E (2008)", "The Lives of Others (2006)", "Toy Story 3 (2010)", "The Great Dictator (1940)", "Amélie (2001)", "A Clockwork Orange (1971)", "Lawrence of Arabia (1962)", "The Prestige (2006)", "To Kill a Mockingbird (1962)", "Reservoir Dogs (1992)", "Das Boot (1981)", "Cinema Paradiso (1988)", "The Lion King (1994)", "The Treasure of the Sierra Madre (1948)", "The Third Man (1949)", "Requiem for a Dream (2000)", "Once Upon a Time in America (1984)", "Star Wars: Episode VI - Return of the Jedi (1983)", "Eternal Sunshine of the Spotless Mind (2004)", "Full Metal Jacket (1987)", "Oldboy (2003)", "Braveheart (1995)", "L.A. Confidential (1997)", "Singin' in the Rain (1952)", "Chinatown (1974)", "Rashomon (1950)", "Metropolis (1927)", "Bicycle Thieves (1948)", "Some Like It Hot (1959)", "All About Eve (1950)", "Princess Mononoke (1997)", "Monty Python and the Holy Grail (1975)", "Amadeus (1984)", "2001: A Space Odyssey (1968)", "Witness for the Prosecution (1957)", "The Apartment (1960)", "Grave of the Fireflies (1988)", "The Sting (1973)", "Unforgiven (1992)", "Indiana Jones and the Last Crusade (1989)", "Raging Bull (1980)", "The Bridge on the River Kwai (1957)", "Yojimbo (1961)", "Die Hard (1988)", "A Separation (2011)", "Batman Begins (2005)", "Mr. Smith Goes to Washington (1939)", "Inglourious Basterds (2009)", "For a Few Dollars More (1965)", "Snatch. (2000)", "On the Waterfront (1954)", "Toy Story (1995)", "The Great Escape (1963)", "Downfall (2004)", "Pan's Labyrinth (2006)", "Up (2009)", "The General (1926)", "The Seventh Seal (1957)", "Heat (1995)", "The Elephant Man (1980)", "The Maltese Falcon (1941)", "The Kid (1921)", "Blade Runner (1982)", "Wild Strawberries (1957)", "Ikiru (1952)", "Rebecca (1940)", "Scarface (1983)", "Ran (1985)", "Fargo (1996)", "Gran Torino (2008)", "Touch of Evil (1958)", "The Gold Rush (1925)", "The Big Lebowski (1998)", "The Deer Hunter (1978)", "Cool Hand Luke (1967)", "It Happened One Night (1934)", "Diabolique (1955)", "No Country for Old Men (2007)", "Lock, Stock and Two Smoking Barrels (1998)", "The Sixth Sense (1999)", "The Grapes of Wrath (1940)", "Strangers on a Train (1951)", "Jaws (1975)", "Good Will Hunting (1997)", "Casino (1995)", "Judgment at Nuremberg (1961)", "The Wizard of Oz (1939)", "Platoon (1986)", "Sin City (2005)", "Kill Bill: Vol. 1 (2003)", "High Noon (1952)", "The Thing (1982)", "Trainspotting (1996)", "Butch Cassidy and the Sundance Kid (1969)", "Annie Hall (1977)", "Gone with the Wind (1939)", "Hotel Rwanda (2004)", "The Secret in Their Eyes (2009)", "Warrior (2011)", "My Neighbor Totoro (1988)", "Finding Nemo (2003)", "The Hunt (2012)", "V for Vendetta (2005)", "Notorious (1946)", "Dial M for Murder (1954)", "The Avengers (2012)", "The Best Years of Our Lives (1946)", "Life of Brian (1979)", "How to Train Your Dragon (2010)", "Into the Wild (2007)", "Network (1976)", "The Night of the Hunter (1955)", "Million Dollar Baby (2004)", "The Terminator (1984)", "There Will Be Blood (2007)", "Ben-Hur (1959)", "The Big Sleep (1946)", "The 400 Blows (1959)", "The King's Speech (2010)", "Stand by Me (1986)", "Groundhog Day (1993)", "Twelve Monkeys (1995)", "Donnie Darko (2001)", "Amores Perros (2000)", "Mary and Max (2009)", "Howl's Moving Castle (2004)", "Dog Day Afternoon (1975)", "Persona (1966)", "Gandhi (1982)", "The Bourne Ultimatum (2007)", "The Killing (1956)", "A Beautiful Mind (2001)", "The Graduate (1967)", "Black Swan (2010)", "Who's Afraid of Virginia Woolf? (1966)", "The Princess Bride (1987)", "La Strada (1954)", "The Hustler (1961)", "The Man Who Shot Liberty Valance (1962)", "8½ (1963)", "The Manchurian Candidate (1962)", "Anatomy of a Murder (1959)", "Rocky (1976)", "Stalag 17 (1953)", "Slumdog Millionaire (2008)", "The Exorcist (1973)", "Fanny and Alexander (1982)", "In the Name of the Father (1993)", "The Wild Bunch (1969)", "Barry Lyndon (1975)", "Rope (1948)", "Monsters, Inc. (2001)", "Infernal Affairs (2002)", "Roman Holiday (1953)", "The Truman Show (1998)", "Memories of Murder (2003)", "Life of Pi (2012)", "Stalker (1979)", "Pirates of the Caribbean: The Curse of the Black Pearl (2003)", "Sleuth (1972)", "3 Idiots (2009)", "Harry Potter and the Deathly Hallows: Part 2 (2011)", "All Quiet on the Western Front (1930)", "Like Stars on Earth (2007)", "A Streetcar Named Desire (1951)", "Jurassic Park (1993)", "Ip Man (2008)", "Star Trek (2009)", "The Diving Bell and the Butterfly (2007)", "Incendies (2010)", "Ratatouille (2007)", "The Hobbit: An Unexpected Journey (2012)", "A Fistful of Dollars (1964)", "District 9 (2009)", "La Haine (1995)", "Shutter Island (2010)", "Rain Man (1988)", "Nausicaä of the Valley of the Wind (1984)", "The Artist (2011)", "Rosemary's Baby (1968)", "Three Colors: Red (1994)", "The Celebration (1998)", "Beauty and the Beast (1991)", "Arsenic and Old Lace (1944)", "Bringing Up Baby (1938)", "Battleship Potemkin (1925)", "Harvey (1950)", "Mystic River (2003)", "His Girl Friday (1940)"})
        Me.cmbGOOGLE_Top250IMDB_Movies.BackColor = System.Drawing.Color.Black
        Me.cmbGOOGLE_Top250IMDB_Movies.DropDownHeight = 100
        Me.cmbGOOGLE_Top250IMDB_Movies.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbGOOGLE_Top250IMDB_Movies.ForeColor = System.Drawing.Color.White
        Me.cmbGOOGLE_Top250IMDB_Movies.IntegralHeight = False
        Me.cmbGOOGLE_Top250IMDB_Movies.Items.AddRange(New Object() {"The Shawshank Redemption (1994)", "The Godfather (1972)", "The Godfather: Part II (1974)", "Pulp Fiction (1994)", "The Good, the Bad and the Ugly (1966)", "The Dark Knight (2008)", "12 Angry Men (1957)", "Schindler's List (1993)", "The Lord of the Rings: The Return of the King (2003)", "Fight Club (1999)", "Star Wars: Episode V - The Empire Strikes Back (1980)", "The Lord of the Rings: The Fellowship of the Ring (2001)", "One Flew Over the Cuckoo's Nest (1975)", "Seven Samurai (1954)", "Goodfellas (1990)", "Inception (2010)", "Star Wars (1977)", "Forrest Gump (1994)", "The Matrix (1999)", "The Lord of the Rings: The Two Towers (2002)", "City of God (2002)", "The Silence of the Lambs (1991)", "Se7en (1995)", "Once Upon a Time in the West (1968)", "Casablanca (1942)", "The Usual Suspects (1995)", "Raiders of the Lost Ark (1981)", "Rear Window (1954)", "It's a Wonderful Life (1946)", "Psycho (1960)", "Léon: The Professional (1994)", "Sunset Blvd. (1950)", "American History X (1998)", "Apocalypse Now (1979)", "Terminator 2: Judgment Day (1991)", "Memento (2000)", "Saving Private Ryan (1998)", "City Lights (1931)", "Dr. Strangelove or: How I Learned to Stop Worrying and Love the Bomb (1964)", "Alien (1979)", "Modern Times (1936)", "Spirited Away (2001)", "North by Northwest (1959)", "Back to the Future (1985)", "Citizen Kane (1941)", "M (1931)", "The Pianist (2002)", "Life Is Beautiful (1997)", "The Shining (1980)", "Paths of Glory (1957)", "The Departed (2006)", "Vertigo (1958)", "American Beauty (1999)", "Double Indemnity (1944)", "Django Unchained (2012)", "The Dark Knight Rises (2012)", "Taxi Driver (1976)", "Aliens (1986)", "The Green Mile (1999)", "The Intouchables (2011)", "Gladiator (2000)", "WALL·E (2008)", "The Lives of Others (2006)", "Toy Story 3 (2010)", "The Great Dictator (1940)", "Amélie (2001)", "A Clockwork Orange (1971)", "Lawrence of Arabia (1962)", "The Prestige (2006)", "To Kill a Mockingbird (1962)", "Reservoir Dogs (1992)", "Das Boot (1981)", "Cinema Paradiso (1988)", "The Lion King (1994)", "The Treasure of the Sierra Madre (1948)", "The Third Man (1949)", "Requiem for a Dream (2000)", "Once Upon a Time in America (1984)", "Star Wars: Episode VI - Return of the Jedi (1983)", "Eternal Sunshine of the Spotless Mind (2004)", "Full Metal Jacket (1987)", "Oldboy (2003)", "Braveheart (1995)", "L.A. Confidential (1997)", "Singin' in the Rain (1952)", "Chinatown (1974)", "Rashomon (1950)", "Metropolis (1927)", "Bicycle Thieves (1948)", "Some Like It Hot (1959)", "All About Eve (1950)", "Princess Mononoke (1997)", "Monty Python and the Holy Grail (1975)", "Amadeus (1984)", "2001: A Space Odyssey (1968)", "Witness for the Prosecution (1957)", "The Apartment (1960)", "Grave of the Fireflies (1988)", "The Sting (1973)", "Unforgiven (1992)", "Indiana Jones and the Last Crusade (1989)", "Raging Bull (1980)", "The Bridge on the River Kwai (1957)", "Yojimbo (1961)", "Die Hard (1988)", "A Separation (2011)", "Batman Begins (2005)", "Mr. Smith Goes to Washington (1939)", "Inglourious Basterds (2009)", "For a Few Dollars More (1965)", "Snatch. (2000)", "On the Waterfront (1954)", "Toy Story (1995)", "The Great Escape (1963)", "Downfall (2004)", "Pan's Labyrinth (2006)", "Up (2009)", "The General (1926)", "The Seventh Seal (1957)", "Heat (1995)", "The Elephant Man (1980)", "The Maltese Falcon (1941)", "The Kid (1921)", "Blade Runner (1982)", "Wild Strawberries (1957)", "Ikiru (1952)", "Rebecca (1940)", "Scarface (1983)", "Ran (1985)", "Fargo (1996)", "Gran Torino (2008)", "Touch of Evil (1958)", "The Gold Rush (1925)", "The Big Lebowski (1998)", "The Deer Hunter (1978)", "Cool Hand Luke (1967)", "It Happened One Night (1934)", "Diabolique (1955)", "No Country for Old Men (2007)", "Lock, Stock and Two Smoking Barrels (1998)", "The Sixth Sense (1999)", "The Grapes of Wrath (1940)", "Strangers on a Train (1951)", "Jaws (1975)", "Good Will Hunting (1997)", "Casino (1995)", "Judgment at Nuremberg (1961)", "The Wizard of Oz (1939)", "Platoon (1986)", "Sin City (2005)", "Kill Bill: Vol. 1 (2003)", "High Noon (1952)", "The Thing (1982)", "Trainspotting (1996)", "Butch Cassidy and the Sundance Kid (1969)", "Annie Hall (1977)", "Gone with the Wind (1939)", "Hotel Rwanda (2004)", "The Secret in Their Eyes (2009)", "Warrior (2011)", "My Neighbor Totoro (1988)", "Finding Nemo (2003)", "The Hunt (2012)", "V for Vendetta (2005)", "Notorious (1946)", "Dial M for Murder (1954)", "The Avengers (2012)", "The Best Years of Our Lives (1946)", "Life of Brian (1979)", "How to Train Your Dragon (2010)", "Into the Wild (2007)", "Network (1976)", "The Night of the Hunter (1955)", "Million Dollar Baby (2004)", "The Terminator (1984)", "There Will Be Blood (2007)", "Ben-Hur (1959)", "The Big Sleep (1946)", "The 400 Blows (1959)", "The King's Speech (2010)", "Stand by Me (1986)", "Groundhog Day (1993)", "Twelve Monkeys (1995)", "Donnie Darko (2001)", "Amores Perros (2000)", "Mary and Max (2009)", "Howl's Moving Castle (2004)", "Dog Day Afternoon (1975)", "Persona (1966)", "Gandhi (1982)", "The Bourne Ultimatum (2007)", "The Killing (1956)", "A Beautiful Mind (2001)", "The Graduate (1967)", "Black Swan (2010)", "Who's Afraid of Virginia Woolf? (1966)", "The Princess Bride (1987)", "La Strada (1954)", "The Hustler (1961)", "The Man Who Shot Liberty Valance (1962)", "8½ (1963)", "The Manchurian Candidate (1962)", "Anatomy of a Murder (1959)", "Rocky (1976)", "Stalag 17 (1953)", "Slumdog Millionaire (2008)", "The Exorcist (1973)", "Fanny and Alexander (1982)", "In the Name of the Father (1993)", "The Wild Bunch (1969)", "Barry Lyndon (1975)", "Rope (1948)", "Monsters, Inc. (2001)", "Infernal Affairs (2002)", "Roman Holiday (1953)", "The Truman Show (1998)", "Memories of Murder (2003)", "Life of Pi (2012)", "Stalker (1979)", "Pirates of the Caribbean: The Curse of the Black Pearl (2003)", "Sleuth (1972)", "3 Idiots (2009)", "Harry Potter and the Deathly Hallows: Part 2 (2011)", "All Quiet on the Western Front (1930)", "Like Stars on Earth (2007)", "A Streetcar Named Desire (1951)", "Jurassic Park (1993)", "Ip Man (2008)", "Star Trek (2009)", "The Diving Bell and the Butterfly (2007)", "Incendies (2010)", "Ratatouille (2007)", "The Hobbit: An Unexpected Journey (2012)", "A Fistful of Dollars (1964)", "District 9 (2009)", "La Haine (1995)", "Shutter Island (2010)", "Rain Man (1988)", "Nausicaä of the Valley of the Wind (1984)", "The Artist (2011/I)", "Rosemary's Baby (1968)", "Three Colors: Red (1994)", "The Celebration (1998)", "Beauty and the Beast (1991)", "Arsenic and Old Lace (1944)", "Bringing Up Baby (1938)", "Battleship Potemkin (1925)", "Harvey (1950)", "Mystic River (2003)", "His Girl Friday (1940)"})
        Me.cmbGOOGLE_Top250IMDB_Movies.Name = "cmbGOOGLE_Top250IMDB_Movies"
        Me.cmbGOOGLE_Top250IMDB_Movies.Size = New System.Drawing.Size(140, 25)
        Me.cmbGOOGLE_Top250IMDB_Movies.Text = "Movie"
        Me.cmbGOOGLE_Top250IMDB_Movies.ToolTipText = "Top IMDB Movies"
        '
        'cmbYear
        '
        Me.cmbYear.AutoSize = False
        Me.cmbYear.BackColor = System.Drawing.Color.Black
        Me.cmbYear.ForeColor = System.Drawing.Color.White
        Me.cmbYear.Items.AddRange(New Object() {"2014", "2013", "2012", "2011", "2010", "2009", "2008", "2007", "2006", "2005", "2004", "2003", "2002", "2001", "2000", "1999", "1998", "1997", "1996", "1995", "1994", "1993", "1992", "1991", "1990", "1989", "1988", "1987", "1986", "1985", "1984", "1983", "1982", "1981", "1980", "1979", "1978", "1977", "1976", "1975", "1974", "1973", "1972", "1971", "1970", "1969", "1968", "1967", "1966", "1965", "1964", "1963", "1962", "1961", "1960", "1959", "1958", "1957", "1956", "1955", "1954", "1953", "1952", "1951", "1950", "1949", "1948", "1947", "1946", "1945", "1944", "1943", "1942", "1941", "1940", "1939", "1938", "1937", "1936", "1935", "1934", "1933", "1932", "1931", "1930", "1929", "1928", "1927", "1926", "1925", "1924", "1923", "1922", "1921", "1920"})
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(50, 23)
        Me.cmbYear.Text = "Year"
        Me.cmbYear.ToolTipText = "Type in a legal year and press enter (1920-2014)"
        '
        'btnGOOGLE_NEW_PARAM_SEARCH
        '
        Me.btnGOOGLE_NEW_PARAM_SEARCH.BackColor = System.Drawing.Color.Red
        Me.btnGOOGLE_NEW_PARAM_SEARCH.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnGOOGLE_NEW_PARAM_SEARCH.ForeColor = System.Drawing.Color.White
        Me.btnGOOGLE_NEW_PARAM_SEARCH.Image = CType(resources.GetObject("btnGOOGLE_NEW_PARAM_SEARCH.Image"), System.Drawing.Image)
        Me.btnGOOGLE_NEW_PARAM_SEARCH.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGOOGLE_NEW_PARAM_SEARCH.Name = "btnGOOGLE_NEW_PARAM_SEARCH"
        Me.btnGOOGLE_NEW_PARAM_SEARCH.Size = New System.Drawing.Size(78, 22)
        Me.btnGOOGLE_NEW_PARAM_SEARCH.Text = "New Search"
        Me.btnGOOGLE_NEW_PARAM_SEARCH.ToolTipText = "Select Different Parameter - New Search"
        Me.btnGOOGLE_NEW_PARAM_SEARCH.Visible = False
        '
        'txtGOOGLE_LINK_STRING
        '
        Me.txtGOOGLE_LINK_STRING.BackColor = System.Drawing.Color.Black
        Me.txtGOOGLE_LINK_STRING.ForeColor = System.Drawing.Color.White
        Me.txtGOOGLE_LINK_STRING.Name = "txtGOOGLE_LINK_STRING"
        Me.txtGOOGLE_LINK_STRING.Size = New System.Drawing.Size(200, 25)
        Me.txtGOOGLE_LINK_STRING.Visible = False
        '
        'btnGOOGLE_RETRY
        '
        Me.btnGOOGLE_RETRY.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.btnGOOGLE_RETRY.ForeColor = System.Drawing.Color.White
        Me.btnGOOGLE_RETRY.Image = CType(resources.GetObject("btnGOOGLE_RETRY.Image"), System.Drawing.Image)
        Me.btnGOOGLE_RETRY.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGOOGLE_RETRY.Name = "btnGOOGLE_RETRY"
        Me.btnGOOGLE_RETRY.Size = New System.Drawing.Size(214, 22)
        Me.btnGOOGLE_RETRY.Text = "<-Modify && RETRY GOOGLE SEARCH"
        Me.btnGOOGLE_RETRY.Visible = False
        '
        'timAlign
        '
        Me.timAlign.Interval = 300
        '
        'frmGoogleSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1008, 310)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlGOOGLE_Search)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmGoogleSearch"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.pnlGOOGLE_Search.ResumeLayout(False)
        Me.pnlGOOGLE_Search.PerformLayout()
        Me.TS_GOOGLE_BOTTOM.ResumeLayout(False)
        Me.TS_GOOGLE_BOTTOM.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlGOOGLE_Search As System.Windows.Forms.Panel
    Friend WithEvents brwGoogleMovies As braneDor.MyWebBrowser
    Friend WithEvents GOOGLE_ScrollBar As System.Windows.Forms.VScrollBar
    Friend WithEvents TS_GOOGLE_BOTTOM As System.Windows.Forms.ToolStrip
    Friend WithEvents btnToggleGooglePanel As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRefreshGOOGLE_Movies As System.Windows.Forms.ToolStripButton
    Friend WithEvents GOOGLE_TITLE As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmbSelectSupportedSite As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents lblSearchPrompt As System.Windows.Forms.ToolStripLabel
    Friend WithEvents cmbGOOGLE_Actors As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cmbGOOGLE_Actresses As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cmbGOOGLE_Directors As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cmbGOOGLE_Genre As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cmbGOOGLE_Top250IMDB_Movies As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cmbYear As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents btnGOOGLE_NEW_PARAM_SEARCH As System.Windows.Forms.ToolStripButton
    Friend WithEvents txtGOOGLE_LINK_STRING As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents btnGOOGLE_RETRY As System.Windows.Forms.ToolStripButton
    Friend WithEvents timAlign As System.Windows.Forms.Timer
    Friend WithEvents btnClose As System.Windows.Forms.ToolStripButton
End Class
