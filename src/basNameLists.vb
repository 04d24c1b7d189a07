Partial Module basNames

    ' Each list is its names joined with ">" in lower case, the form that the hidden Button3 tool on
    ' MainForm makes from a list's lines. The last ">" leaves one empty entry, which the draws skip.
    Private Const MALE_NAMES As String = _
        "james>john>robert>michael>william>david>richard>joseph>thomas>charles>christopher>" & _
        "daniel>matthew>anthony>mark>donald>steven>paul>andrew>joshua>kenneth>kevin>brian>" & _
        "george>timothy>ronald>edward>jason>jeffrey>ryan>jacob>gary>nicholas>eric>jonathan>" & _
        "stephen>larry>justin>scott>brandon>benjamin>samuel>gregory>alexander>frank>patrick>" & _
        "raymond>jack>dennis>jerry>tyler>aaron>jose>adam>nathan>henry>douglas>zachary>peter>" & _
        "kyle>ethan>walter>noah>jeremy>christian>keith>roger>terry>gerald>harold>sean>austin>" & _
        "carl>arthur>lawrence>dylan>jesse>jordan>bryan>billy>joe>bruce>gabriel>logan>albert>" & _
        "willie>alan>juan>wayne>elijah>randy>roy>vincent>ralph>eugene>russell>bobby>mason>" & _
        "philip>louis>harry>liam>oliver>lucas>owen>"

    ''' <summary>
    ''' Female first names, split into nFemale by New below. The tests compare lower-cased output
    ''' against these entries, so each must stay lower case and hold no "&gt;", which would split it
    ''' in two.
    ''' </summary>
    Private Const FEMALE_NAMES As String = _
        "mary>patricia>jennifer>linda>elizabeth>barbara>susan>jessica>sarah>karen>lisa>nancy>" & _
        "betty>margaret>sandra>ashley>kimberly>emily>donna>michelle>carol>amanda>dorothy>" & _
        "melissa>deborah>stephanie>rebecca>sharon>laura>cynthia>kathleen>amy>angela>shirley>" & _
        "anna>brenda>pamela>emma>nicole>helen>samantha>katherine>christine>debra>rachel>" & _
        "carolyn>janet>catherine>maria>heather>diane>ruth>julie>olivia>joyce>virginia>" & _
        "victoria>kelly>lauren>christina>joan>evelyn>judith>megan>andrea>cheryl>hannah>" & _
        "jacqueline>martha>gloria>teresa>ann>sara>madison>frances>kathryn>janice>jean>" & _
        "abigail>alice>judy>sophia>grace>denise>amber>doris>marilyn>danielle>beverly>" & _
        "isabella>theresa>diana>natalie>brittany>charlotte>marie>kayla>alexis>lori>ava>mia>" & _
        "chloe>ella>lily>zoe>"

    ''' <summary>
    ''' Surname lists follow, one per origin, each split into its own numbered array. A name may sit
    ''' in several lists, as "smith" does here and in the common list; IsSurname in the tests
    ''' searches all eight, so such overlap does no harm there.
    ''' </summary>
    Private Const ENGLISH_SURNAMES As String = _
        "smith>jones>taylor>brown>williams>wilson>johnson>davies>robinson>wright>thompson>" & _
        "evans>walker>white>roberts>green>hall>wood>jackson>clarke>harris>lewis>cooper>baker>" & _
        "hill>turner>ward>morris>king>edwards>parker>carter>mitchell>lee>hughes>phillips>" & _
        "cook>allen>bell>bailey>richardson>cox>howard>shaw>price>webb>marshall>palmer>hunt>" & _
        "holmes>mills>fisher>ellis>barker>bennett>"

    ''' <summary>
    ''' "kelly" is here, among the female first names and in the common surnames; the tests tell a
    ''' first name from a surname by its position in the line, not by which list holds it.
    ''' </summary>
    Private Const IRISH_SURNAMES As String = _
        "murphy>kelly>sullivan>walsh>byrne>ryan>mcmahon>healy>kearney>doyle>mccarthy>" & _
        "gallagher>doherty>kennedy>lynch>murray>quinn>moore>mcloughlin>carroll>connolly>daly>" & _
        "kelleher>collins>donnelly>brennan>burke>duffy>farrell>fitzgerald>flanagan>keane>" & _
        "kavanagh>maguire>mcdonagh>mcgrath>mcnamara>nolan>power>mulligan>costello>sheehan>" & _
        "sweeney>tobin>whelan>brady>boyle>cullen>dunne>foley>hayes>hogan>"

    ''' <summary>
    ''' Some entries, such as "douglas", "keith" and "bruce", are also male first names, which again
    ''' only position in the output keeps apart.
    ''' </summary>
    Private Const SCOTTISH_SURNAMES As String = _
        "macdonald>campbell>stewart>anderson>scott>robertson>reid>paterson>fraser>mclean>" & _
        "mackenzie>morrison>watson>young>henderson>kerr>buchanan>cameron>douglas>ferguson>" & _
        "forbes>gordon>graham>hamilton>hay>johnston>lindsay>mackay>macleod>munro>ogilvie>" & _
        "sinclair>sutherland>wallace>baird>bruce>crawford>cunningham>dunbar>drummond>elliot>" & _
        "erskine>galbraith>gillespie>irvine>keith>kincaid>mcintyre>mcmillan>ross>"

    ''' <summary>
    ''' Entries are written without accent marks, so LCase and the tests' Contains checks deal only
    ''' in plain letters.
    ''' </summary>
    Private Const GERMAN_SURNAMES As String = _
        "muller>schmidt>schneider>fischer>weber>meyer>wagner>becker>schulz>hoffmann>koch>" & _
        "richter>klein>wolf>schroder>neumann>schwarz>zimmermann>braun>kruger>hofmann>" & _
        "hartmann>lange>werner>krause>lehmann>schmitt>schulze>maier>kohler>herrmann>konig>" & _
        "walter>mayer>huber>kaiser>fuchs>peters>lang>scholz>moller>weiss>jung>hahn>schubert>" & _
        "vogel>friedrich>keller>gunther>frank>berger>winkler>roth>beck>lorenz>baumann>"

    ''' <summary>
    ''' "de luca" and "de santis" hold a space, so one surname can span two words; the tests rejoin
    ''' the middle words of a line, or take all text after the first name, to read such a surname
    ''' whole.
    ''' </summary>
    Private Const ITALIAN_SURNAMES As String = _
        "rossi>russo>ferrari>esposito>bianchi>romano>colombo>ricci>marino>greco>bruno>gallo>" & _
        "conti>de luca>mancini>costa>giordano>rizzo>lombardi>moretti>barbieri>fontana>" & _
        "santoro>mariani>rinaldi>caruso>ferrara>galli>martini>leone>longo>gentile>martinelli>" & _
        "vitale>lombardo>serra>coppola>de santis>amato>marchetti>parisi>villa>conte>" & _
        "ferraro>ferri>fabbri>bianco>marini>grasso>valentini>messina>sala>"

    ''' <summary>
    ''' As in the German list, spellings carry no accents, such as "munoz" and "pena".
    ''' </summary>
    Private Const SPANISH_SURNAMES As String = _
        "garcia>rodriguez>martinez>hernandez>lopez>gonzalez>perez>sanchez>ramirez>torres>" & _
        "flores>rivera>gomez>diaz>reyes>morales>cruz>ortiz>gutierrez>chavez>ramos>ruiz>" & _
        "alvarez>mendoza>castillo>jimenez>vasquez>moreno>romero>herrera>medina>aguilar>" & _
        "vargas>castro>guzman>fernandez>munoz>mendez>salazar>soto>delgado>pena>rios>navarro>" & _
        "cortez>dominguez>nunez>campos>vega>luna>estrada>"

    ''' <summary>
    ''' Several entries, such as "thomas", "robert" and "vincent", are also male first names.
    ''' </summary>
    Private Const FRENCH_SURNAMES As String = _
        "martin>bernard>dubois>thomas>robert>richard>petit>durand>leroy>moreau>simon>laurent>" & _
        "lefebvre>michel>picard>david>bertrand>roux>vincent>fournier>morel>girard>andre>" & _
        "lefevre>mercier>dupont>lambert>bonnet>francois>renard>legrand>garnier>faure>" & _
        "rousseau>blanc>guerin>lemaire>henry>roussel>nicolas>perrin>morin>mathieu>clement>" & _
        "gauthier>dumont>caron>fontaine>chevalier>robin>masson>giraud>gerard>"

    ''' <summary>
    ''' The broadest list, becoming nSurnames8; it repeats many surnames from the lists above.
    ''' </summary>
    Private Const COMMON_SURNAMES As String = _
        "smith>johnson>williams>brown>jones>miller>davis>garcia>rodriguez>wilson>martinez>" & _
        "anderson>taylor>thomas>hernandez>moore>martin>jackson>thompson>white>lopez>lee>" & _
        "gonzalez>harris>clark>lewis>robinson>walker>perez>hall>young>allen>sanchez>wright>" & _
        "king>scott>green>baker>adams>nelson>hill>ramirez>campbell>mitchell>roberts>carter>" & _
        "phillips>evans>turner>torres>parker>collins>edwards>stewart>flores>morris>nguyen>" & _
        "murphy>rivera>cook>rogers>morgan>peterson>cooper>reed>bailey>bell>gomez>kelly>" & _
        "howard>ward>cox>diaz>richardson>wood>watson>brooks>bennett>gray>james>reyes>cruz>" & _
        "hughes>price>myers>long>foster>sanders>ross>morales>powell>sullivan>russell>ortiz>" & _
        "jenkins>gutierrez>perry>butler>barnes>fisher>henderson>coleman>simmons>patterson>" & _
        "jordan>reynolds>hamilton>graham>kim>gonzales>alexander>ramos>wallace>griffin>west>" & _
        "cole>hayes>chavez>gibson>bryant>ellis>stevens>murray>ford>marshall>owens>mcdonald>" & _
        "harrison>ruiz>kennedy>wells>alvarez>woods>mendoza>castillo>olson>webb>washington>" & _
        "tucker>freeman>burns>henry>vasquez>snyder>simpson>crawford>jimenez>porter>mason>" & _
        "shaw>gordon>wagner>hunter>romero>hicks>dixon>hunt>palmer>robertson>black>holmes>" & _
        "stone>meyer>boyd>mills>warren>fox>rose>rice>moreno>schmidt>patel>ferguson>nichols>" & _
        "herrera>medina>ryan>fernandez>weaver>daniels>stephens>gardner>payne>kelley>dunn>" & _
        "pierce>arnold>tran>spencer>peters>hawkins>grant>hansen>castro>hoffman>hart>elliott>" & _
        "cunningham>knight>bradley>"

    ''' <summary>
    ''' Shared constructor of the module: it runs once, before the first use of any basNames member,
    ''' so tests that read nFemale or nSurnames1 directly find the arrays already filled. Each array
    ''' keeps the names in the order its constant lists them.
    ''' </summary>
    Sub New()
        ' nMale and nFemale hold first names and the other eight hold surnames; the tests'
        ' IsFirstName and IsSurname look only in these arrays.
        nMale = Split(MALE_NAMES, ">")
        nFemale = Split(FEMALE_NAMES, ">")
        ' The surname arrays are numbered in the order the constants appear: 1 English through 7
        ' French, then 8 for the common list.
        nSurnames1 = Split(ENGLISH_SURNAMES, ">")
        nSurnames2 = Split(IRISH_SURNAMES, ">")
        nSurnames3 = Split(SCOTTISH_SURNAMES, ">")
        nSurnames4 = Split(GERMAN_SURNAMES, ">")
        nSurnames5 = Split(ITALIAN_SURNAMES, ">")
        nSurnames6 = Split(SPANISH_SURNAMES, ">")
        nSurnames7 = Split(FRENCH_SURNAMES, ">")
        nSurnames8 = Split(COMMON_SURNAMES, ">")
    End Sub

End Module
