<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.Category = New System.Windows.Forms.ListBox()
        Me.Club = New System.Windows.Forms.ListBox()
        Me.CZMenu = New System.Windows.Forms.ListBox()
        Me.City = New System.Windows.Forms.ListBox()
        Me.Castle = New System.Windows.Forms.ListBox()
        Me.Book = New System.Windows.Forms.ListBox()
        Me.President = New System.Windows.Forms.ListBox()
        Me.Film = New System.Windows.Forms.ListBox()
        Me.Fruit = New System.Windows.Forms.ListBox()
        Me.Actor = New System.Windows.Forms.ListBox()
        Me.Painter = New System.Windows.Forms.ListBox()
        Me.ActorHint = New System.Windows.Forms.ListBox()
        Me.CityHint = New System.Windows.Forms.ListBox()
        Me.ClubHint = New System.Windows.Forms.ListBox()
        Me.CastleHint = New System.Windows.Forms.ListBox()
        Me.FilmHint = New System.Windows.Forms.ListBox()
        Me.BookHint = New System.Windows.Forms.ListBox()
        Me.FruitHint = New System.Windows.Forms.ListBox()
        Me.PresidentHint = New System.Windows.Forms.ListBox()
        Me.PainterHint = New System.Windows.Forms.ListBox()
        Me.CZMenuHint = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'Category
        '
        Me.Category.FormattingEnabled = True
        Me.Category.ItemHeight = 16
        Me.Category.Items.AddRange(New Object() {"Fotbalový klub", "Herci | Herečky", "Hlavní město | Stát", "Hrady a zámky", "Název českého filmu", "Název knihy | Autor", "Ovoce", "Prezidenti", "Světoví malíři", "Z českého jídelníčku"})
        Me.Category.Location = New System.Drawing.Point(0, 0)
        Me.Category.Name = "Category"
        Me.Category.Size = New System.Drawing.Size(136, 164)
        Me.Category.Sorted = True
        Me.Category.TabIndex = 11
        '
        'Club
        '
        Me.Club.FormattingEnabled = True
        Me.Club.ItemHeight = 16
        Me.Club.Items.AddRange(New Object() {"AC SPARTA PRAHA", "FC BANÍK OSTRAVA", "FC HRADEC KRÁLOVÉ", "FC SLOVAN LIBEREC", "FC VIKTORIA PLZEŇ", "FC ZBROJOVKA BRNO", "FK BAUMIT JABLONEC", "FK TEPLICE", "SK SIGMA OLOMOUC", "SK SLAVIA PRAHA"})
        Me.Club.Location = New System.Drawing.Point(136, 0)
        Me.Club.Name = "Club"
        Me.Club.Size = New System.Drawing.Size(72, 164)
        Me.Club.Sorted = True
        Me.Club.TabIndex = 12
        '
        'CZMenu
        '
        Me.CZMenu.FormattingEnabled = True
        Me.CZMenu.ItemHeight = 16
        Me.CZMenu.Items.AddRange(New Object() {"3 VEJCE DO SKLA", "BRAMBOROVÉ KNEDLÍKY", "DRŠŤKOVÁ POLÉVKA", "JELENÍ KÝTA", "KOPROVÁ OMÁČKA", "KYNUTÉ KNEDLÍKY", "PLNĚNÁ PAPRIKA", "SEGEDÍNSKÝ GULÁŠ", "SMAŽENÝ ŘÍZEK", "SVÍČKOVÁ NA SMETANĚ"})
        Me.CZMenu.Location = New System.Drawing.Point(920, 0)
        Me.CZMenu.Name = "CZMenu"
        Me.CZMenu.Size = New System.Drawing.Size(72, 164)
        Me.CZMenu.Sorted = True
        Me.CZMenu.TabIndex = 13
        '
        'City
        '
        Me.City.FormattingEnabled = True
        Me.City.ItemHeight = 16
        Me.City.Items.AddRange(New Object() {"BERLÍN - NĚMECKO", "BRATISLAVA - SLOVENSKO", "MADRID - ŠPANĚLSKO", "OSLO - NORSKO", "OTTAWA - KANADA", "PAŘÍŽ - FRANCIE", "PRAHA - ČESKÁ REPUBLIKA", "VARŠAVA - POLSKO", "VÍDEŇ - RAKOUSKO", "WASHINGTON DC - USA"})
        Me.City.Location = New System.Drawing.Point(304, 0)
        Me.City.Name = "City"
        Me.City.Size = New System.Drawing.Size(80, 164)
        Me.City.Sorted = True
        Me.City.TabIndex = 14
        '
        'Castle
        '
        Me.Castle.FormattingEnabled = True
        Me.Castle.ItemHeight = 16
        Me.Castle.Items.AddRange(New Object() {"BECHYNĚ", "ČERVENÁ LHOTA", "FRÝDLANT", "HAZMBURK", "HLUBOKÁ NAD VLTAVOU", "KOST", "KŘIVOKLÁT", "NELAHOZEVES", "PERNŠTEJN", "TROSKY"})
        Me.Castle.Location = New System.Drawing.Point(384, 0)
        Me.Castle.Name = "Castle"
        Me.Castle.Size = New System.Drawing.Size(80, 164)
        Me.Castle.Sorted = True
        Me.Castle.TabIndex = 15
        '
        'Book
        '
        Me.Book.FormattingEnabled = True
        Me.Book.ItemHeight = 16
        Me.Book.Items.AddRange(New Object() {"BABIČKA - BOŽENA NĚMCOVÁ", "CESTA KOLEM SVĚTA ZA 80 DNÍ - JULES VERNE", "KMOTR - MARIO PUZO", "NA VÝCHOD OD RÁJE - JOHN STEINBECK", "OSUDY DOBRÉHO VOJÁKA ŠVEJKA - JAROSLAV HAŠEK", "ROBINSON CRUSOE - DANIEL DEFOE", "TAJUPLNÝ OSTROV - JULES VERNE", "TANKOVÝ PRAPOR - JOSEF ŠKVORECKÝ", "TEMNO - ALOIS JIRÁSEK", "VINNETOU - KARL MAY"})
        Me.Book.Location = New System.Drawing.Point(552, 0)
        Me.Book.Name = "Book"
        Me.Book.Size = New System.Drawing.Size(88, 164)
        Me.Book.Sorted = True
        Me.Book.TabIndex = 16
        '
        'President
        '
        Me.President.FormattingEnabled = True
        Me.President.ItemHeight = 16
        Me.President.Items.AddRange(New Object() {"ANTONÍN NOVOTNÝ", "ANTONÍN ZÁPOTOCKÝ", "EDVARD BENEŠ", "EMIL HÁCHA", "GUSTÁV HUSÁK", "KLEMENT GOTTWALD", "LUDVÍK SVOBODA", "TOMÁŠ GARRIGUE MASARYK", "VÁCLAV HAVEL", "VÁCLAV KLAUS"})
        Me.President.Location = New System.Drawing.Point(736, 0)
        Me.President.Name = "President"
        Me.President.Size = New System.Drawing.Size(88, 164)
        Me.President.Sorted = True
        Me.President.TabIndex = 17
        '
        'Film
        '
        Me.Film.FormattingEnabled = True
        Me.Film.ItemHeight = 16
        Me.Film.Items.AddRange(New Object() {"CÍSAŘŮV PEKAŘ A PEKAŘŮV CÍSAŘ", "KOLJA", "KONEC STARÝCH ČASŮ", "LÍBÁŠ JAKO BŮH", "OSTŘE SLEDOVANÉ VLAKY", "SATURNIN", "TO NEZNÁTE HADIMRŠKU", "TŘI VEJCE DO SKLA", "VESNIČKO MÁ STŘEDISKOVÁ", "VRATNÉ LAHVE"})
        Me.Film.Location = New System.Drawing.Point(464, 0)
        Me.Film.Name = "Film"
        Me.Film.Size = New System.Drawing.Size(88, 164)
        Me.Film.Sorted = True
        Me.Film.TabIndex = 18
        '
        'Fruit
        '
        Me.Fruit.FormattingEnabled = True
        Me.Fruit.ItemHeight = 16
        Me.Fruit.Items.AddRange(New Object() {"BANÁN", "BROSKEV", "GRAPEFRUIT", "HRUŠKA", "JABLKO", "MELOUN", "MERUŇKA", "POMERANČ", "ŠVESTKA", "TŘEŠEŇ"})
        Me.Fruit.Location = New System.Drawing.Point(640, 0)
        Me.Fruit.Name = "Fruit"
        Me.Fruit.Size = New System.Drawing.Size(96, 164)
        Me.Fruit.Sorted = True
        Me.Fruit.TabIndex = 19
        '
        'Actor
        '
        Me.Actor.FormattingEnabled = True
        Me.Actor.ItemHeight = 16
        Me.Actor.Items.AddRange(New Object() {"ANGELINA JOLIE", "BRAD PITT", "BRUCE WILLIS", "CHUCK NORRIS", "JAN WERICH", "JANA HLAVÁČOVÁ", "MARILYN MONROE", "OLDŘICH NOVÝ", "PIERCE BROSNAN", "SEAN CONNERY"})
        Me.Actor.Location = New System.Drawing.Point(208, 0)
        Me.Actor.Name = "Actor"
        Me.Actor.Size = New System.Drawing.Size(96, 164)
        Me.Actor.Sorted = True
        Me.Actor.TabIndex = 20
        '
        'Painter
        '
        Me.Painter.FormattingEnabled = True
        Me.Painter.ItemHeight = 16
        Me.Painter.Items.AddRange(New Object() {"ALFONS MUCHA", "CLAUDE MONET", "FRANCISCO GOYA", "LEONARDO DA VINCI", "MICHELANGELO BUONAROTTI", "PABLO RUIZ PICASSO", "PAUL GAUGUIN", "REMBRANDT VAN RIJN", "SALVADOR DALI", "VINCENT VAN GOGH"})
        Me.Painter.Location = New System.Drawing.Point(824, 0)
        Me.Painter.Name = "Painter"
        Me.Painter.Size = New System.Drawing.Size(96, 164)
        Me.Painter.Sorted = True
        Me.Painter.TabIndex = 21
        '
        'ActorHint
        '
        Me.ActorHint.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ActorHint.FormattingEnabled = True
        Me.ActorHint.ItemHeight = 18
        Me.ActorHint.Items.AddRange(New Object() {"Angelina Jolie", "Brad Pitt", "Bruce Willis", "Chuck Norris", "Jan Werich", "Jana Hlaváčová", "Marilyn Monroe", "Oldřich Nový", "Pierce Brosnan", "Sean Connery"})
        Me.ActorHint.Location = New System.Drawing.Point(208, 168)
        Me.ActorHint.Name = "ActorHint"
        Me.ActorHint.Size = New System.Drawing.Size(96, 148)
        Me.ActorHint.Sorted = True
        Me.ActorHint.TabIndex = 22
        '
        'CityHint
        '
        Me.CityHint.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CityHint.FormattingEnabled = True
        Me.CityHint.ItemHeight = 18
        Me.CityHint.Items.AddRange(New Object() {"Berlín - Německo", "Bratislava - Slovensko", "Madrid - Španělsko", "Oslo - Norsko", "Ottawa - Kanada", "Paříž - Francie", "Praha - Česká Republika", "Varšava - Polsko", "Vídeň - Rakousko", "Washington DC - USA"})
        Me.CityHint.Location = New System.Drawing.Point(304, 168)
        Me.CityHint.Name = "CityHint"
        Me.CityHint.Size = New System.Drawing.Size(80, 148)
        Me.CityHint.Sorted = True
        Me.CityHint.TabIndex = 23
        '
        'ClubHint
        '
        Me.ClubHint.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ClubHint.FormattingEnabled = True
        Me.ClubHint.ItemHeight = 18
        Me.ClubHint.Items.AddRange(New Object() {"AC Sparta Praha", "FC Baník Ostrava", "FC Hradec Králové", "FC Slovan Liberec", "FC Viktoria Plzeň", "FC Zbrojovka Brno", "FK Baumit Jablonec", "FK Teplice", "SK Sigma Olomouc", "SK Slavia Praha"})
        Me.ClubHint.Location = New System.Drawing.Point(136, 168)
        Me.ClubHint.Name = "ClubHint"
        Me.ClubHint.Size = New System.Drawing.Size(72, 148)
        Me.ClubHint.Sorted = True
        Me.ClubHint.TabIndex = 24
        '
        'CastleHint
        '
        Me.CastleHint.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CastleHint.FormattingEnabled = True
        Me.CastleHint.ItemHeight = 18
        Me.CastleHint.Items.AddRange(New Object() {"Bechyně", "Červená Lhota", "Frýdlant", "Hazmburk", "Hluboká nad Vltavou", "Kost", "Křivoklát", "Nelahozeves", "Pernštejn", "Trosky"})
        Me.CastleHint.Location = New System.Drawing.Point(384, 168)
        Me.CastleHint.Name = "CastleHint"
        Me.CastleHint.Size = New System.Drawing.Size(80, 148)
        Me.CastleHint.Sorted = True
        Me.CastleHint.TabIndex = 25
        '
        'FilmHint
        '
        Me.FilmHint.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FilmHint.FormattingEnabled = True
        Me.FilmHint.ItemHeight = 18
        Me.FilmHint.Items.AddRange(New Object() {"Císařův pekař a pekařův císař", "Kolja", "Konec starých časů", "Líbáš jako Bůh", "Ostře sledované vlaky", "Saturnin", "To neznáte Hadimršku", "Tři vejce do skla", "Vesničko má středisková", "Vratné lahve"})
        Me.FilmHint.Location = New System.Drawing.Point(464, 168)
        Me.FilmHint.Name = "FilmHint"
        Me.FilmHint.Size = New System.Drawing.Size(88, 148)
        Me.FilmHint.Sorted = True
        Me.FilmHint.TabIndex = 26
        '
        'BookHint
        '
        Me.BookHint.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.BookHint.FormattingEnabled = True
        Me.BookHint.ItemHeight = 18
        Me.BookHint.Items.AddRange(New Object() {"Babička - Božena Němcová", "Cesta kolem světa za 80 dní", "Kmotr - Mario Puzo", "Na východ od ráje", "Osudy dobrého vojáka Švejka", "Robinson Crusoe", "Tajuplný ostrov - Jules Verne", "Tankový prapor", "Temno - Alois Jirásek", "Vinnetou - Karl May"})
        Me.BookHint.Location = New System.Drawing.Point(552, 168)
        Me.BookHint.Name = "BookHint"
        Me.BookHint.Size = New System.Drawing.Size(88, 148)
        Me.BookHint.Sorted = True
        Me.BookHint.TabIndex = 27
        '
        'FruitHint
        '
        Me.FruitHint.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FruitHint.FormattingEnabled = True
        Me.FruitHint.ItemHeight = 18
        Me.FruitHint.Items.AddRange(New Object() {"Banán", "Broskev", "Grapefruit", "Hruška", "Jablko", "Meloun", "Meruňka", "Pomeranč", "Švestka", "Třešeň"})
        Me.FruitHint.Location = New System.Drawing.Point(640, 168)
        Me.FruitHint.Name = "FruitHint"
        Me.FruitHint.Size = New System.Drawing.Size(96, 148)
        Me.FruitHint.Sorted = True
        Me.FruitHint.TabIndex = 28
        '
        'PresidentHint
        '
        Me.PresidentHint.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PresidentHint.FormattingEnabled = True
        Me.PresidentHint.ItemHeight = 18
        Me.PresidentHint.Items.AddRange(New Object() {"Antonín Novotný", "Antonín Zápotocký", "Edvard Beneš", "Emil Hácha", "Gustáv Husák", "Klement Gottwald", "Ludvík Svoboda", "Tomáš Garrigue Masaryk", "Václav Havel", "Václav Klaus"})
        Me.PresidentHint.Location = New System.Drawing.Point(736, 168)
        Me.PresidentHint.Name = "PresidentHint"
        Me.PresidentHint.Size = New System.Drawing.Size(88, 148)
        Me.PresidentHint.Sorted = True
        Me.PresidentHint.TabIndex = 29
        '
        'PainterHint
        '
        Me.PainterHint.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.PainterHint.FormattingEnabled = True
        Me.PainterHint.ItemHeight = 18
        Me.PainterHint.Items.AddRange(New Object() {"Alfons Mucha", "Claude Monet", "Francisco Goya", "Leonardo da Vinci", "Michelangelo Buonarotti", "Pablo Ruiz Picasso", "Paul Gaugin", "Rembrandt van Rijn", "Salvador Dali", "Vincent van Gogh"})
        Me.PainterHint.Location = New System.Drawing.Point(824, 168)
        Me.PainterHint.Name = "PainterHint"
        Me.PainterHint.Size = New System.Drawing.Size(96, 148)
        Me.PainterHint.Sorted = True
        Me.PainterHint.TabIndex = 30
        '
        'CZMenuHint
        '
        Me.CZMenuHint.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CZMenuHint.FormattingEnabled = True
        Me.CZMenuHint.ItemHeight = 18
        Me.CZMenuHint.Items.AddRange(New Object() {"3 vejce do skla", "Bramborové knedlíky", "Dršťková polévka", "Jelení kýta", "Koprová omáčka", "Kynuté knedlíky", "Plněná paprika", "Segedínský guláš", "Smažený řízek", "Svíčková na smetaně"})
        Me.CZMenuHint.Location = New System.Drawing.Point(920, 168)
        Me.CZMenuHint.Name = "CZMenuHint"
        Me.CZMenuHint.Size = New System.Drawing.Size(72, 148)
        Me.CZMenuHint.Sorted = True
        Me.CZMenuHint.TabIndex = 31
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(988, 468)
        Me.Controls.Add(Me.CZMenuHint)
        Me.Controls.Add(Me.PainterHint)
        Me.Controls.Add(Me.PresidentHint)
        Me.Controls.Add(Me.FruitHint)
        Me.Controls.Add(Me.BookHint)
        Me.Controls.Add(Me.FilmHint)
        Me.Controls.Add(Me.CastleHint)
        Me.Controls.Add(Me.ClubHint)
        Me.Controls.Add(Me.CityHint)
        Me.Controls.Add(Me.ActorHint)
        Me.Controls.Add(Me.Painter)
        Me.Controls.Add(Me.Actor)
        Me.Controls.Add(Me.Fruit)
        Me.Controls.Add(Me.Film)
        Me.Controls.Add(Me.President)
        Me.Controls.Add(Me.Book)
        Me.Controls.Add(Me.Castle)
        Me.Controls.Add(Me.City)
        Me.Controls.Add(Me.CZMenu)
        Me.Controls.Add(Me.Club)
        Me.Controls.Add(Me.Category)
        Me.Name = "Form3"
        Me.Text = " "
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Category As System.Windows.Forms.ListBox
    Friend WithEvents Club As System.Windows.Forms.ListBox
    Friend WithEvents CZMenu As System.Windows.Forms.ListBox
    Friend WithEvents City As System.Windows.Forms.ListBox
    Friend WithEvents Castle As System.Windows.Forms.ListBox
    Friend WithEvents Book As System.Windows.Forms.ListBox
    Friend WithEvents President As System.Windows.Forms.ListBox
    Friend WithEvents Film As System.Windows.Forms.ListBox
    Friend WithEvents Fruit As System.Windows.Forms.ListBox
    Friend WithEvents Actor As System.Windows.Forms.ListBox
    Friend WithEvents Painter As System.Windows.Forms.ListBox
    Friend WithEvents ActorHint As System.Windows.Forms.ListBox
    Friend WithEvents CityHint As System.Windows.Forms.ListBox
    Friend WithEvents ClubHint As System.Windows.Forms.ListBox
    Friend WithEvents CastleHint As System.Windows.Forms.ListBox
    Friend WithEvents FilmHint As System.Windows.Forms.ListBox
    Friend WithEvents BookHint As System.Windows.Forms.ListBox
    Friend WithEvents FruitHint As System.Windows.Forms.ListBox
    Friend WithEvents PresidentHint As System.Windows.Forms.ListBox
    Friend WithEvents PainterHint As System.Windows.Forms.ListBox
    Friend WithEvents CZMenuHint As System.Windows.Forms.ListBox
End Class
