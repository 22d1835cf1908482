Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Variables
    Dim Spanish As Integer = 2
    Dim Elements As Integer = 10
    Dim Internet As Integer = 11 'Tells the system what language will be used.
    '===============================================================================================================
    'Elements section
    '===============================================================================================================
    Private Function RePromptElements()
        'Creates two arrays, 1 for names and the 2nd for abbreviations.
        Dim ElementNames() As String = {"Actinium", "Aluminum", "Americium", "Antimony", "Argon", "Arsenic", "Astatine", "Barium", "Berkelium", "Beryllium", "Bismuth", "Bohrium", "Boron", "Bromine", "Cadmium", "Calcium", "Californium", "Carbon", "Cerium", "Cesium", "Chlorine", "Chromium", "Cobalt", "Copper", "Curium", "Dubnium", "Dysprosium", "Einsteinium", "Erbium", "Europium", "Fermium", "Fluorine", "Francium", "Gadolinium", "Gallium", "Germanium", "Gold", "Hafnium", "Hassium", "Helium", "Holmium", "Hydrogen", "Indium", "Iodine", "Iridium", "Iron", "Krypton", "Lanthanum", "Lawrencium", "Lead", "Lithium", "Lutetium", "Magnesium", "Manganese", "Meitnerium", "Mendelevium", "Mercury", "Molybdenum", "Neodymium", "Neon", "Neptunium", "Nickel", "Niobium", "Nitrogen", "Nobelium", "Osmium", "Oxygen", "Palladium", "Phosphorus", "Platinum", "Plutonium", "Polonium", "Potassium", "Praseodymium", "Promethium", "Protactinium", "Radium", "Radon", "Rhenium", "Rhodium", "Rubidium", "Ruthenium", "Rutherfordium", "Samarium", "Scandium", "Seaborgium", "Selenium", "Silicon", "Silver", "Sodium", "Strontium", "Sulfur", "Tantalum", "Technetium", "Tellurium", "Terbium", "Thallium", "Thorium", "Thulium", "Tin", "Titanium", "Tungsten", "Uranium", "Vanadium", "Xenon", "Ytterbium", "Yttrium", "Zinc", "Zirconium"}
        ' ElementNames and Symbols are parallel: ElementNames(i) is the prompt and Symbols(i) is its
        ' answer. For example, index 36 is "Gold" in one and "Au" in the other. Both must keep 109
        ' entries in the same order, because RandomElementsMeaning returns 0 to 108.
        Dim Symbols() As String = {"Ac", "Al", "Am", "Sb", "Ar", "As", "At", "Ba", "Bk", "Be", "Bi", "Bh", "B", "Br", "Cd", "Ca", "Cf", "C", "Ce", "Cs", "Cl", "Cr", "Co", "Cu", "Cm", "Db", "Dy", "Es", "Er", "Eu", "Fm", "F", "Fr", "Gd", "Ga", "Ge", "Au", "Hf", "Hs", "He", "Ho", "H", "In", "I", "Ir", "Fe", "Kr", "La", "Lr", "Pb", "Li", "Lu", "Mg", "Mn", "Mt", "Md", "Hg", "Mo", "Nd", "Ne", "Np", "Ni", "Nb", "N", "No", "Os", "O", "Pd", "P", "Pt", "Pu", "Po", "K", "Pr", "Pm", "Pa", "Ra", "Rn", "Re", "Rh", "Rb", "Ru", "Rf", "Sm", "Sc", "Sg", "Se", "Si", "Ag", "Na", "Sr", "S", "Ta", "Tc", "Te", "Tb", "Tl", "Th", "Tm", "Sn", "Ti", "W", "U", "V", "Xe", "Yb", "Y", "Zn", "Zr"}
        ' The five picks are drawn separately, so nothing stops two labels from showing the same
        ' symbol.
        Question.Answer1 = RandomElementsMeaning()
        Question.Answer2 = RandomElementsMeaning()
        Question.Answer3 = RandomElementsMeaning()
        Question.Answer4 = RandomElementsMeaning()
        Question.Answer5 = RandomElementsMeaning()
        Question.Language = Elements
        ' Each label shows the Symbols entry at its own index. Label6 later shows the ElementNames
        ' entry for one of these same five indexes, so the answer is always among the choices.
        Label1.Text = Symbols(Question.Answer1) 'Determines the choices that are given to the user for their answer. Label1
        Label2.Text = Symbols(Question.Answer2)
        Label3.Text = Symbols(Question.Answer3)
        Label4.Text = Symbols(Question.Answer4)
        Label5.Text = Symbols(Question.Answer5)
        ToolStripStatusLabel2.Text = "What is the symbol of this element?" 'Explains how to play.
        ' The chosen slot is stored in Question.Result, so a later check can compare the clicked
        ' label against it.
        Question.Result = RandomWord()
        ' Only a Result of 0 to 4 matches one of these lines. Any other value matches none, and
        ' Label6 keeps the prompt from the previous round.
        If Question.Result = 0 Then Label6.Text = ElementNames(Question.Answer1)
        If Question.Result = 1 Then Label6.Text = ElementNames(Question.Answer2) 'The 5 numbers generated above will assign 1 of the 5 choices to become the answer.
        If Question.Result = 2 Then Label6.Text = ElementNames(Question.Answer3)
        If Question.Result = 3 Then Label6.Text = ElementNames(Question.Answer4)
        If Question.Result = 4 Then Label6.Text = ElementNames(Question.Answer5)
        ' This runs after Label6.Text is set, so any width change from the new text is included.
        ' For example, a form width of 400 and a label width of 100 give Left = 200 - 50 = 150.
        ' The halves are Double and are converted back to an Integer.
        Label6.Left = ((Me.Width) / 2) - (Label6.Width / 2) 'Moves label6 to a centered location.
        ' Once Answered is not 0, this line does nothing and the score text is left alone.
        If Answered = 0 Then ToolStripStatusLabel1.Text = "0% = 0 of 0" ' Make .Text appear when form loads. Otherwise the Text self waits until after the 1st click.
    End Function
    '===============================================================================================================
    'Internet section
    '===============================================================================================================
    Private Function RePromptInternet()
        'Creates two arrays, 1 for meaning and the 2nd for words.
        Dim Regions() As String = {"Afghanistan", "Albania", "Algeria", "American Samoa", "Andorra", "Angola", "Anguilla", "Antarctica", "Antigua and Barbuda", "Argentina", "Armenia", "Aruba", "Australia", "Austria", "Azerbaidjan", "Bahamas", "Bahrain", "Banglades", "Barbados", "Belarus", "Belgium", "Belize", "Benin", "Bermuda", "Bolivia", "Bosnia-Herzegovina", "Botswana", "Bouvet Island", "Brazil", "British Indian Ocean Territories", "British Virgin Islands", "Brunei Darussalem", "Bulgaria", "Burkina Faso", "Burundi", "Buthan", "Cambodia", "Cameroon", "Canada", "Cape Verde", "Cayman Islands", "Central African Republic", "Chad", "Chile", "China", "Christmas Island", "Cocos Islands", "Colombia", "Comoros", "Congo", "Cook Islands", "Costa Rica", "Croatia", "Cuba", "Cyprus", "Czech Republic", "Czechoslovakia", "Denmark", "Djibouti", "Dominica", "Dominican Republic", "East Timor", "Ecuador", "Egypt", "El Salvador", "Equatorial Guinea", "Estonia", "Ethiopia", "Falkland Islands (Malvinas)", "Faroe Islands", "Fiji", "Finland", "France", "French European Territories", "French Southern Territories", "Gabon", "Gambia", "Georgia", "Germany", "Ghana", "Gibraltar", "Great Britian (UK)", "Greece", "Greenland", "Grenada", "Guadeloupe (France)", "Guam (USA)", "Guatemala", "Guinea", "Guinea Bissau", "Guyana", "Guyana (France)", "Haiti", "Heard and McDonald Islands", "Honduras", "Hong Kong", "Hungary", "Iceland", "India", "Indonesia", "Iran", "Iraq", "Ireland", "Israel", "Italy", "Ivory Coast", "Jamaica", "Japan", "Jordan", "Kazachstan", "Kenya", "Kirgistan", "Kiribati", "Kuwait", "Laos", "Latvia", "Lebanon", "Lesotho", "Liberia", "Libya", "Liechtenstein", "Lithuania", "Luxembourg", "Macau", "Madagascar", "Malawi", "Malaysia", "Maldives", "Mali", "Malta", "Marshall Islands", "Martinique (France)", "Mauritania", "Mauritius", "Mexico", "Micronesia", "Moldavia", "Monaco", "Mongolia", "Montserrat", "Morocco", "Mozambique", "Myanmar", "Namibia", "Nauru", "Nepal", "Netherland Antilles", "Netherlands", "Neutral Zone", "New Caledonia (France)", "New Zealand", "Nicaragua", "Niger", "Nigeria", "Niue", "Norfolk Island", "North Korea", "Northern Mariana Islands", "Norway", "Oman", "Pakistan", "Palau", "Panama", "Papua New", "Paraguay", "Peru", "Philippines", "Pitcairn", "Poland", "Polynesia (France)", "Portugal", "Qatar", "Réunion (France)", "Romania", "Russian Federation", "Rwanda", "Saint Lucia", "Samoa", "San Marino", "Saudi Arabia", "Senegal", "Seychelles", "Sierra Leone", "Singapore", "Slovak Republic", "Slovenia", "Solomon Islands", "Somalia", "South Africa", "South Korea", "Soviet Union", "Spain", "Sri Lanka", "St. Helena", "St. Kitts Nevis Anguilla", "St. Pierre and Miquelon", "St. Tome and Principe", "St.Vincent and Grenadines", "Sudan", "Suriname", "Svalbard and Jan Mayen Islands", "Swaziland", "Sweden", "Switzerland", "Syria", "Tadjikistan", "Taiwan", "Tanzania", "Thailand", "Togo", "Tokelau", "Tonga", "Trinidad and Tobago", "Tunisia", "Turkey", "Turkmenistan", "Turks and Caicos Islands", "Tuvalu", "Uganda", "Ukraine", "United Arab Emirates", "United Kingdom", "United States", "Uruguay", "US Minor outlying Islands", "Uzbekistan", "Vanuatu", "Vatican City", "Venezuela", "Vietnam", "Wallis and Futuna Islands", "Western Sahara", "Yemen", "Yugoslavia", "Zaire", "Zambia", "Zimbabwe"}
        ' Regions and Extensions are parallel here as well. For example, index 2 is "Algeria" in
        ' Regions and ".dz" in Extensions. Regions has 237 entries, matching the range of
        ' RandomInternetMeaning (0 to 236), and Extensions must keep the same length and order.
        Dim Extensions() As String = {".af", ".al", ".dz", ".as", ".ad", ".ao", ".ai", ".aq", ".ag", ".ar", ".am", ".aw", ".au", ".at", ".az", ".bs", ".bh", ".bd", ".bb", ".by", ".be", ".bz", ".bj", ".bm", ".bo", ".ba", ".bw", ".bv", ".br", ".io", ".vg", ".bn", ".bg", ".bf", ".bi", ".bt", ".kh", ".cm", ".ca", ".cv", ".ky", ".cf", ".td", ".cl", ".cn", ".cx", ".cc", ".co", ".km", ".cg", ".ck", ".cr", ".hr", ".cu", ".cy", ".cz", ".cs", ".dk", ".dj", ".dm", ".do", ".tp", ".ec", ".eg", ".sv", ".gq", ".ee", ".et", ".fk", ".fo", ".fj", ".fi", ".fr", ".fx", ".tf", ".ga", ".gm", ".ge", ".de", ".gh", ".gi", ".gb", ".gr", ".gl", ".gd", ".gp", ".gu", ".gt", ".gn", ".gw", ".gy", ".gf", ".ht", ".hm", ".hn", ".hk", ".hu", ".is", ".in", ".id", ".ir", ".iq", ".ie", ".il", ".it", ".ci", ".jm", ".jp", ".jo", ".kz", ".ke", ".kg", ".ki", ".kw", ".la", ".lv", ".lb", ".ls", ".lr", ".ly", ".li", ".lt", ".lu", ".mo", ".mg", ".mw", ".my", ".mv", ".ml", ".mt", ".mh", ".mq", ".mr", ".mu", ".mx", ".fm", ".md", ".mc", ".mn", ".ms", ".ma", ".mz", ".mm", ".na", ".nr", ".np", ".an", ".nl", ".nt", ".nc", ".nz", ".ni", ".ne", ".ng", ".nu", ".nf", ".kp", ".mp", ".no", ".om", ".pk", ".pw", ".pa", ".pg", ".py", ".pe", ".ph", ".pn", ".pl", ".pf", ".pt", ".qa", ".re", ".ro", ".ru", ".rw", ".lc", ".ws", ".sm", ".sa", ".sn", ".sc", ".sl", ".sg", ".sk", ".si", ".sb", ".so", ".za", ".kr", ".su", ".es", ".lk", ".sh", ".kn", ".pm", ".st", ".vc", ".sd", ".sr", ".sj", ".sz", ".se", ".ch", ".sy", ".tj", ".tw", ".tz", ".th", ".tg", ".tk", ".to", ".tt", ".tn", ".tr", ".tm", ".tc", ".tv", ".ug", ".ua", ".ae", ".uk", ".us", ".uy", ".um", ".uz", ".vu", ".va", ".ve", ".vn", ".wf", ".eh", ".ye", ".yu", ".zr", ".zm", ".zw"}
        ' As with the elements, the five picks are independent, so the same extension can appear
        ' twice.
        Question.Answer1 = RandomInternetMeaning()
        Question.Answer2 = RandomInternetMeaning()
        Question.Answer3 = RandomInternetMeaning()
        Question.Answer4 = RandomInternetMeaning()
        Question.Answer5 = RandomInternetMeaning()
        Question.Language = Internet
        Label1.Text = Extensions(Question.Answer1) 'Determines the choices that are given to the user for their answer. Label1
        Label2.Text = Extensions(Question.Answer2)
        Label3.Text = Extensions(Question.Answer3)
        Label4.Text = Extensions(Question.Answer4)
        Label5.Text = Extensions(Question.Answer5)
        ToolStripStatusLabel2.Text = "What is the internet extension of this region?" 'Explains how to play.
        Question.Result = RandomWord()
        ' If Result is outside 0 to 4, none of these lines match and Label6 keeps its earlier
        ' text.
        If Question.Result = 0 Then Label6.Text = Regions(Question.Answer1)
        If Question.Result = 1 Then Label6.Text = Regions(Question.Answer2) 'The 5 numbers generated above will assign 1 of the 5 choices to become the answer.
        If Question.Result = 2 Then Label6.Text = Regions(Question.Answer3)
        If Question.Result = 3 Then Label6.Text = Regions(Question.Answer4)
        If Question.Result = 4 Then Label6.Text = Regions(Question.Answer5)
        ' This stays after the Label6.Text assignment so the centring uses the width of the new
        ' prompt.
        Label6.Left = ((Me.Width) / 2) - (Label6.Width / 2) 'Moves label6 to a centered location.
        If Answered = 0 Then ToolStripStatusLabel1.Text = "0% = 0 of 0" ' Make .Text appear when form loads. Otherwise the Text self waits until after the 1st click.
    End Function
    '===============================================================================================================
    'TEMPLATE section
    '===============================================================================================================
    Private Function RePromptTEMPLATE()
        'Creates two arrays, 1 for words and the 2nd for meanings.
        Dim Words() As String = {"dog1", "dog2", "dog3", "dog4", "dog5"}
        ' These arrays have only five entries each, so RandomSpanishMeaning must return 0 to 4
        ' here. Any larger index makes these lookups fail.
        Dim Meanings() As String = {"cat1", "cat2", "cat3", "cat4", "cat5"}
        ' The five choices come from these five entries, so repeats are likely with a pool this
        ' small.
        Question.Answer1 = RandomSpanishMeaning()
        Question.Answer2 = RandomSpanishMeaning()
        Question.Answer3 = RandomSpanishMeaning()
        Question.Answer4 = RandomSpanishMeaning()
        Question.Answer5 = RandomSpanishMeaning()
        Question.Language = Spanish
        Label1.Text = Meanings(Question.Answer1) 'Determines the choices that are given to the user for their answer. Label1
        Label2.Text = Meanings(Question.Answer2)
        Label3.Text = Meanings(Question.Answer3)
        Label4.Text = Meanings(Question.Answer4)
        Label5.Text = Meanings(Question.Answer5)
        ToolStripStatusLabel2.Text = "What does the above word mean?" 'Explains how to play.
        Question.Result = RandomWord()
        ' Only the slot matching Result, from 0 to 4, sets Label6.
        If Question.Result = 0 Then Label6.Text = Words(Question.Answer1)
        If Question.Result = 1 Then Label6.Text = Words(Question.Answer2) 'The 5 numbers generated above will assign 1 of the 5 choices to become the answer.
        If Question.Result = 2 Then Label6.Text = Words(Question.Answer3)
        If Question.Result = 3 Then Label6.Text = Words(Question.Answer4)
        If Question.Result = 4 Then Label6.Text = Words(Question.Answer5)
        Label6.Left = ((Me.Width) / 2) - (Label6.Width / 2) 'Moves label6 to a centered location.
        If Answered = 0 Then ToolStripStatusLabel1.Text = "0% = 0 of 0" ' Make .Text appear when form loads. Otherwise the Text self waits until after the 1st click.
    End Function
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    'Random Numbers are stored here.
    Private Function RandomFilmsMeaning() As Integer
        ' Randomize with no argument reseeds from the system timer each time this function is
        ' called.
        Randomize()
        ' Rnd returns a value from 0 up to but not including 1, so Int(371 * Rnd()) gives 0 to
        ' 370.
        Return Int(371 * Rnd())
    End Function
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function RandomInternetMeaning() As Integer
        Randomize()
        ' Int(237 * Rnd()) gives 0 to 236, one index for each of the 237 regions in
        ' RePromptInternet. If the arrays change length, this number must change with them.
        Return Int(237 * Rnd())
    End Function
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function RandomElementsMeaning() As Integer
        Randomize()
        ' Int(109 * Rnd()) gives 0 to 108, covering all 109 elements in RePromptElements. If the
        ' arrays change length, this number must change with them.
        Return Int(109 * Rnd())
    End Function
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
End Class
