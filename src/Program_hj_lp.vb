''' <summary>
''' Shows help text for a tree of topics. When a node in TreeView1 is selected, the handler compares
''' that node's Name with the fixed names Node0 through Node10 and replaces the whole contents of
''' RichTextBox1 with the Swedish instructions for that topic. The topics cover adding, moving and
''' saving text and arrows on a joint image, why rotation must come before adding them, building an
''' X joint from dimensions, filling in the WPQR page, and two ways of importing joints. Help text
''' appears only for nodes whose Name matches one of these literals.
''' </summary>
Public Class Hjälp

    ''' <summary>
    ''' Runs after the selection has changed, so e.Node is the newly selected node. Matching uses
    ''' the node's Name, not its displayed Text.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' These are separate If blocks rather than ElseIf, so every check runs, but each compares
        ' against a different literal and at most one can match. A node whose Name matches none of
        ' them leaves the previous help text in the box.
        If e.Node.Name = "Node0" Then
            ' Assigning Text replaces everything already in the box. This topic is the general
            ' introduction and tells the user to click the nodes.
            RichTextBox1.Text = "Information om hur man skall jobba i programmet och de olika sidorna, man skall" & _
            " jobba rätt då går det lätt, även om man kan jobba på många olika sätt i programmet så är" & _
            " upp tillanvändaren av programmet att hitta det som passar mig bästobs: inget är rätt eller fel hur" & _
            " man jobbar i programmet det är att hitta det lämpligaste sättet för mig själv. Här kommer hur de olika" & _
            " funktionerna i programmet fungerar .Klicka på noderna för att få information"
        End If
        ' Help for the TEXT tool: set the size before adding text, and drag to move it. Adding
        ' text turns off rotation until the image is saved, so rotate first.
        If e.Node.Name = "Node1" Then
            RichTextBox1.Text = "Klicka på (TEXT) och en text ruta kommer upp i bildboxen skriv i den.Sätt text storlek, gör detta" & _
            " före man markerar (TEXT), det går även att dubbel klicka i text rutan för att ändra en text storlek" & _
            " eller fortsätta att skriva i denna. Placera markören på texten och markera den håll ner vänster musknapp" & _
            " för att flytta på texten, man kan närsomhelst markera entext och flytta på den," & _
            " så länge inte texten är sparad till en bild.Markera texten och klicka på (TA BORT TEXT) för att ta bort en text,OBS:" & _
            " Markeras (TEXT) så stänger det av funktionen för att roterabilden, så rotera bilden först och sätt " & _
            "in text och pilar, spara bilden(KLICKA PÅ SPARA BILD) för att kunna justera rotationen."
        End If
        ' Help for arrows picked from the drop-down list. It repeats the rule that rotation must
        ' be done before arrows or text are added.
        If e.Node.Name = "Node2" Then
            RichTextBox1.Text = "Öppna rullningslisten och markera en pil för att få den till bildrutan.För att ta bort en pil" & _
            " markera den och klicka på(TA BORT TEXT Pilar)Markera en pil för att flytta, håll ner vänster musknapp och flytta.OBS" & _
            " har en fog importerats eller funktionerna för att göra fogar så går dessa att rotera i valfri vinkel," & _
            " viktigt är att rotationen av en fogeller bild görs före man sätter in pilar eller text, när man sätter in" & _
            "text eller pilar så stängs funktionen rotera av tills bilden är sparad så klicka på (SPARA Bild) för att" & _
            " kunna justera rotationen.När bilden är sparad så går det inte att redigera i den, men det går att" & _
            " lägga till text och pilar i den."
        End If
        ' Help for saving text and arrows into a temporary unnamed image, which afterwards can
        ' only be rotated as a whole.
        If e.Node.Name = "Node3" Then
            RichTextBox1.Text = "Funktionen (Spara text & pilar).Funktionen innebär att text och pilar, linjer som läggs till " & _
            "i en importerad fog eller bild har ännu inte blivit någon bild, men går att spara som en bild tillfälligt" & _
            " utan filnamn.OBS:det går sedan inte att redigera något i bilden men det går att rotera hela bilden med text" & _
            " och pilar,vill man spara bilden som en fil i en mappför att komma åt den senare klicka på spara bild, eller" & _
            " spara ner allt på sidan i en XML fil eller pdf fil."
        End If
        If e.Node.Name = "Node4" Then
            ' Worked example in the text: for 30.0 mm plate, entering half the thickness (15.0 mm)
            ' as bevel height with a 2 mm gap and a 30 degree angle gives a full bevel. Entering
            ' 14.0 mm instead gives the 2.0 mm straight edge that the text states.
            RichTextBox1.Text = "Gör en x fog. Fyll i halva tjockleken, (Vald tjocklek 30,0 mm ex) 15,0 mm" & _
            "i de rutor som står (Fas höjd), fyll i (Fog spalt V H sida ex 2 mm)" & _
            "För att få en spalt på 2,0 mm. Fyll i fogvinkel 30 grader vill man nu få en rätkant" & _
            " så istället för att skriva halva plåttjockleken välj ett mindre tal ex 14,0mm det blir då en rätkant på 2,0 mm osv.Klicka på TEXT eller placera ut en PIL eller linjer om man vill lägga till något i bilden," & _
            " vill man spara enbart bilden som är gjord till en fil, klicka på spara bild i dialogrutan."
        End If
        If e.Node.Name = "Node5" Then
            ' Help for the WPQR page: picking a welding method turns the fields to fill in green,
            ' and unused green fields can be switched off.
            RichTextBox1.Text = "Markera knappen (Skriv av WPQR) under svetsmetod kommer det upp en rullningslista" & _
            " för varje rad, öppna rullningslisten och välj lämplig svetsmetod, nu kommer det att färga en del rutor gröna, fyll endast i dessa rutor med" & _
            " information, de rutor som saknar information går att släcka om man markerar rutan och gör ett blankslag eller markera STÄNG AV FUNKTIONERNA när sidan är klar,detta släcker alla gröna rutor som saknar data."
        End If
        If e.Node.Name = "Node6" Then
            ' Help for the yellowish boxes on page 1 that cycle through texts on each click. The
            ' chosen texts are kept when the page is saved as XML, and PDF output goes through a
            ' PDF printer.
            RichTextBox1.Text = "Byt text i menyn. Alla textrutor som har en gulaktig färg på sid1 går att byta" & _
            " text i.Klicka i rutan och en ny text kommer upp i rutan.Forsätt att klicka i" & _
            " rutan för att hitta lämplig information.Den information man har klickat fram kommer att sparas ner, när man sparar ner sidan som en" & _
            " XML fil, för att senare kunna öppna filen om man vill göra ändringar i den, spara även nersidan som en PDF fil, för att göra detta klicka på print och leta upp PDF skrivaren"
        End If
        If e.Node.Name = "Node7" Then
            ' Help for the FW, X-joint and BW buttons. Each opens its own dialog, which closes
            ' when the same button is double-clicked.
            RichTextBox1.Text = "FW, X fog, Bw.Klicka på valfri knapp FW,X-Fog,BW för att göra en fog.En dialog ruta kommer upp för respektive fog typDubbel klicka på knappen som motsvarar dialog rutan och dialogrutan stängs ner."
        End If
        If e.Node.Name = "Node8" Then
            ' Help for copying an image from page 1 to page 2 and positioning it with spaces and
            ' Enter.
            RichTextBox1.Text = "Sid2: Kopiera en bild från sidan 1 till sid 2 placera markören en bit in i bildboxen klicka på kopiera bild,för att flytta på bilden markera bilden och placera markören framför bilden och gör några blank slag, för att flytta bilden neråt använd enter knappen,för att nu lägga text till bilden markera den och placera markören bakom bilden och använd enterknappen för att flytta på markören "
        End If
        If e.Node.Name = "Node9" Then
            ' First import option: ready dimensioned joints that insert the largest image on
            ' rotation and can be changed with the C, Z and S buttons.
            RichTextBox1.Text = "Importera färdiga fogar = bild i bildrutan. Det finns två möjligheter att göra detta en är att importera en färdig fog som är måttsatt = (FogarA) och som automatiskt infogar den största bilden vid en rotation,när fogen eller bilden hamnat i rätt läge går det bra att komplettera bilden med text och pilar,det går även att förändra bilden med knapparna (C),(Z),(S).OBS:det går bra att spara bilden till en fil för att senare kunna använda bilden."
        End If
        If e.Node.Name = "Node10" Then
            ' Second import option, from the custom joints folder. The text says the options
            ' differ only in image size and gives 225 pixels as the size to set in Paint.
            RichTextBox1.Text = "Den andra möjligheten är att importera fogar från mappen anpassade fogar,det är här vi hämtar en fog om vi vill sätta text pilar i fogen i ett horisontellt läge och sedan kunna rotera bilden,förutsättningen är att man har sparat bilden i (spara text pilar i bild)när bilden har kommit i rätt position klicka på (C).En förklaring till skillnadena mellan valen av fogar så handlar det bara på storleken på bilden man importerar så för att sätta rätt storlek på en fog enl alt2 så går det att göra i Paint markera fogen" &
             " och sätt den till 225 bildpunkter"
        End If
    End Sub
End Class
