''' <summary>
''' Help centre window. Both tabs fill one read-only description pane. On Obsah the topic tree
''' drives it through TreeView1_AfterSelect. On Rejstřík the term index drives it through
''' TextBox2_TextChanged. The Czech help texts for topics and terms are string literals kept in this
''' class.
''' </summary>
Public Class Form26

    ''' <summary>
    ''' Shows a short usage hint in a modal box. It reads and changes no form state, so the pane,
    ''' the tree and the index stay as they were whenever it runs.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' MsgBox with vbInformation shows an OK-only box with the information icon and waits until
        ' the user dismisses it. Its return value is discarded. Each vbCr breaks the line, and the
        ' doubled vbCr leaves one blank line before the last sentence.
        MsgBox("Ze seznamů v jedné ze dvou záložek vybíráte témata (popř. výrazy), jejichž popis chcete zobrazit v pravém rámečku." & vbCr & _
        "Do textového pole v záložce Rejstřík můžete vepisovat názvy výrazů, které budou vyhledány." & vbCr & vbCr & _
        "Pro bližší popis použití nápovědy spusťte z hlavního formuláře Průvodce programem Písmenka.", vbInformation)
    End Sub
    ''' <summary>
    ''' Closing the window is all the Zavřít button does.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Close raises FormClosing before the window goes. Form26_FormClosing leaves e.Cancel
        ' untouched, so the close always goes through, and nothing selected or typed here is kept
        ' for the next time the window opens.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Runs after every selection change in the topic tree. Each branch compares the selected
    ''' node's Text with a literal, so each literal must equal the Text set in the designer
    ''' character for character, including diacritics and the trailing "..." of "Dialog Víte že...".
    ''' Matching goes by Text because the designer node Names repeat (Node0, Node1 and Node3 each
    ''' sit on several nodes) and cannot tell topics apart.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' These are separate Ifs, not ElseIf. The topic texts all differ, so at most one branch
        ' fires per selection. Some nodes have no branch, such as the section headings "Než
        ' začneme pracovat", "Testování" or "O projektu Písmenka". Selecting one changes nothing,
        ' and the pane keeps the last description shown. Renaming a node in the designer without
        ' changing its literal here has the same effect.
        If TreeView1.SelectedNode.Text = "Přihlašování a odhlašování" Then
            ' Assigning Text replaces the pane's whole content, so exactly one description is
            ' visible and nothing from the previous topic or index term remains. The description
            ' goes in as plain text with no formatting of its own. The pane's colours come from
            ' Form26_Load.
            RichTextBox1.Text = "Abyste mohli program Písmenka používat, musíte se nejdřív přihlásit ke svému uživatelskému účtu. Slouží to k tomu, aby mohlo aplikaci používat více lidí na jednom počítači. Ze seznamu účtů si vyberte ten svůj a do textového pole, označeného jako Heslo napište heslo účtu. Následně klepněte na tlačítko Přihlásit."
        End If
        ' This comparison still runs after an earlier branch has matched, so each selection runs
        ' 25 checks. If the same literal appeared in two branches, the later branch would
        ' overwrite the text set by the earlier one.
        If TreeView1.SelectedNode.Text = "Tvorba nového účtu" Then
            RichTextBox1.Text = "Pokud svůj účet ještě nemáte, v přihlašovacím dialogu klepněte na tlačítko Vytvořit nový... Zadejte jméno účtu a z bezpečnostních důvodů dvakrát zadejte heslo. V záložce Avatar si zvolte svůj obrázek, který vás bude během práce doprovázet. Klepnutím na políčko Předdefinované avatary se otevře formulář s výběrem obrázků předpřipravených vhodných avatarů, klepnutím na políčko Ze souboru si budete moci pomocí tlačítka Procházet... vybrat svého avatara ze souboru. Po dokončení výběru klepněte na tlačítko OK."
        End If
        ' The statement that a deleted account cannot be restored is fixed prose. Nothing in this
        ' class checks it against how deletion behaves, so it has to be edited by hand if that
        ' behaviour changes.
        If TreeView1.SelectedNode.Text = "Smazání účtu" Then
            RichTextBox1.Text = "V přihlašovacím dialogu klepněte na tlačítko Smazat. V dialogu, který se zobrazí, zvolte z rozbalovacího seznamu ten účet, který chcete smazat a do textového pole níže vepište jeho heslo. Pro smazání účtu klepněte na tlačítko OK. Nezapomeňte, že po potvrzení smazání již nepůjde účet obnovit."
        End If
        ' The button captions quoted in this text (< Zpět, Další >, Storno, Dokončit) are part of
        ' the literal. If those captions change, this description does not follow and must be
        ' changed together with them.
        If TreeView1.SelectedNode.Text = "Konfigurace Průvodcem" Then
            RichTextBox1.Text = "Průvodce programem Písmenka slouží k tomu, abyste tuto aplikaci co nejrychleji poznali, naučili se ji ovládat a nakonfiguroavli její základní funkce. Průvodce ovládáte pomocí tří tlačítek v dolní části okna. Pomocí tlačítka < Zpět zobrazíte předchozí krok, pomocí tlačítka Další > následující krok a pomocí tlačítka Storno Průvodce ukončíte. V horní části okna se nachází navigace. Ta informuje, ve které části Průvodce se právě nacházíte. Klikáním na jednotlivé její položky můžete Průvodce i ovládat. V části Průvodce s názvem Nastavení klikejte dle popisků na políčka a konfigurujte tak základní prvky nastavení Písmenek. Až budete u posledního kroku, ukončete Průvodce klepnutím na tlačítko Dokončit."
        End If
        ' The window layout described here is not read from the main form. The pane shows whatever
        ' this literal says, even after the main window's controls are moved or renamed.
        If TreeView1.SelectedNode.Text = "Základní prvky programu" Then
            RichTextBox1.Text = "Hlavní okno programu Písmenka se skládá z několika částí. Úplně nahoře, pod záhlavím okna, se nachází nabídka. S její pomocí provádíte všechny funkce programu, případně otevíráte dialogy, které k tomu slouží. Pod nabídkou je panel nástrojů, jenž obsahuje tlačítka, zastupující nejpoužívanější funkce a zrychlující tak práci. V pravé okna části pod panelem nástrojů se nachází pole informující o aktuálně používaném uživatelském účtu. Prostřední část hlavního okna patří testům - tlačítkům pro jejich spouštění a polím pro informování o výsledcích. Úplně dole se nachází stavový řádek. Ten má za úkol informovat o aktuálním datu a čase. Nad ním je prvek s názvem popis testu, který po najetí na příslušný test informuje o jeho vlastnostech."
        End If
        ' AfterSelect fires only when the selection changes. After an index term has replaced the
        ' pane, clicking the node that is still selected does not bring its text back. Selecting
        ' another node and then returning to this one does.
        If TreeView1.SelectedNode.Text = "Testy a jejich využití" Then
            RichTextBox1.Text = "Všechny základní informace o testech zjistíte, když na jejch rámeček v hlavním formuláři najedete myší. Jejich stručný popis se totiž zobrazí v popisu testu v dolní části hlavního formuláře. Obecně lze říci, že optimálním druhem testů jsou středně těžké konfigurace. Jednoduché a těžké konfigurace využijí jen naprostí začátečníci nebo lidé, kteří mají v psaní na klávesnici delší praxi. Testy původních Písmenek jsou testy identické s programem Písmenka, který byl předlohou pro Písmenka Professional. Jsou vlastně jakousi kombinací všech testů. Uživatelsky definované konfigurace lze pak doporučit jen zkušenějším uživatelům počítače - jejich konfigurace nepatří mezi nejlehčí činnosti."
        End If
        ' Assignments like this keep the whole description in one literal on one source line. The
        ' MsgBox calls instead split their text with & and line continuations, because they also
        ' insert vbCr breaks.
        If TreeView1.SelectedNode.Text = "Vyhledávání aktualizací" Then
            RichTextBox1.Text = "Jelikož je program Písmenka stále ve vývoji, občas vyjde jeho nová verze, obohacená o nové funkce nebo s opravenými chybami. Proto je doporučeno pravidelně spouštět dialog Vyhledání aktualizací (odkaz na spuštění v nabídce Nápověda) vždy po startu programu a v sekci Aktuality domovské stránky Písmenek (http://typing-app.example) hledat nejnovější verze. Dialog Vyhledání aktualizací umožňuje aktualizace hledat rychleji a pohodlněji. Po jeho otevření (pomocí nabídky Nápověda na hlavním formuláři) klepněte na tlačítko Provést kontrolu aktuálnosti používané verze (pokud se formulář otevře automaticky po spuštění, tato akce se provede sama). Jestliže aplikace vyhledá novou verzi, zobrazí se webový prohlížeč, jehož prostřednictvím tuto novou verzi budete moci stáhnout. Pamatujte, že ke správnému fungování automatického vyhledání aktualizací je potřeba připojení k internetu. Pokud byste tento dialog nechtěli zobrazovat vždy po spuštění, odškrtněte zaškrtávací políčko v pravé dolní části okna."
        End If
        ' The menu overview cross-references other topics with "viz příslušné téma". The pane has
        ' no links, so the reader reaches those topics by selecting them in the tree. Renaming a
        ' menu item means editing this literal as well as the matching topic text.
        If TreeView1.SelectedNode.Text = "Podrobný popis nabídky" Then
            RichTextBox1.Text = "1) Nabídka Program: Průvodce programem Písmenka - spustí Průvodce (viz příslušné téma), Upravit účet - otevře formulář pro zadání hesla účtu, načež umožní editaci úču, Smazat účet - umožní smazat účet (viz příslušné téma), Uložit uživatelská nastavení - uloží všechny doposud neuložené výsledky testů mimo uživatelsky definovaných (ty se ukládají hned po skončení testu), Odhlásit se bez uložení nastavení - odhlásí uživatele bez uložení nastavení a zobrazí přihlašovací dialog, Ukončit program bez uložení nastavení - bez uložení nastavení uzavře hlavní formulář a ostatní okna, Nastavení... - zobrazí formulář s kompletními možnostmi konfigurace Písmenek, Exportovat nastavení - umožní uložit informace o nastavení programu do souboru (viz příslušné téma), Importovat nastavení - umožní do programu načíst nastavení ze souboru (viz příslušné téma), Odhlásit se - odhlásí uživatele a zobrazí přihlašovací formulář, Konec - uzavře hlavní formulář a ostatní okna. 2) Nabídka Zobrazit: Panel nástrojů/Stavový řádek/Popis testu - zobrazí/skryje panel nástojů/stavový řádek/popis testu. 3) Nabídka Testy: Písmena/Slova - umožňuje spustit nebo konfigurovat testy písmen/slov, Zazálohovat výsledky testů... - zobrazí dialog, umožňující uložit výsledky testů do souboru (viz příslušné téma), Vymazat výsledky testů... - umožní vymazat vybrané výsledky testů (viz příslušné téma). 4) Nápověda: Témata nápovědy - zobrazí tento formulář, Víte že... - zobrazí dialog s užitečnými tipy pro práci s programem Písmenka, Vyhledat aktualizace - zobrazí formulář s internetovou stránkou s informacemi o nejnovějších verzích programu Písmenka (viz příslušné téma), Navštívit domovskou stránku programu - otevře integrovaný prohlížeč s domovskou stránkou programu Písmenka, O programu - zobrazí formulář se základními informacemi o programu Písmenka."
        End If
        ' The literal here ends in three separate full stops. A designer caption that used a
        ' single ellipsis character would look the same on screen but would never match, and the
        ' pane would keep its previous text.
        If TreeView1.SelectedNode.Text = "Dialog Víte že..." Then
            RichTextBox1.Text = "Dialog Víte že... vás informuje o složitějších a méně přistupnějších, avšak o to více zajímavějších funkcích programu Písmenka. V zásobě jich má velké množství, proto se při každém jeho otevření můžete dozvědět něco nového. Dialog ovládáte pomocí dvou tlačítek v pravé části okna - pomocí tlačítka Další tip náhodně zobrazujete tipy. Pomocí tlačítka Zavřít dialog uzavřete. Pokud nechcete dialog zobrazovat při každém spuštění, jak je standardně nastaveno, odškrtněte zaškrtávací políčko v dolní části formuláře."
        End If
        ' The toolbar buttons and the status words Načítání and Připraven named here are copied as
        ' prose. This handler has no reference to the browser window, so the two can drift apart.
        If TreeView1.SelectedNode.Text = "Použití integrovaného prohlížeče" Then
            RichTextBox1.Text = "Integrovaný prohlížeč programu Písmenka slouží k tomu, abyste mohli přímo při práci s tímto programem surfovat po internetu. Především potom po předdefinovaných stránkách, které máte možnost (spolu s prohlížečem) otevírat z nabídky Nápověda, pomocí položek Navštívit domovskou stránku programu a Navštívit fórum programu. Integrovaný prohlížeč ovládáte tlačítky v panelu nástrojů v horní části okna. Tlačítky Zpět a Vpřed se pohybujete, tlačítky Stop a Aktualizovat ovládáte načítání stránky a pomocí tlačítka Domů se dostanete na domovskou stránku Písmenek. V dolní části okna se nachází stavový řádek, jehož levá část vás informuje ostavu načítání stránky. Pokud se stránka načítá, zobrazuje se text Načítání. V klidovém režimu uvidíte text Připraven."
        End If
        ' The Ctrl+P pause shortcut quoted here is text only. No key handling for it exists in
        ' this class, and nothing here checks that the shortcut still works that way.
        If TreeView1.SelectedNode.Text = "Základy testování" Then
            RichTextBox1.Text = "Všechny testy v programu Písmenka, respektive všechna okna testů mají stejnou strukturu. Ovládáte je pomocí panelu v levé části okna se dvěma tlačítky a jedním zaškrtávacím políčkem. Pomocí tlačítka Začít test test spusíte a můžete začít vepisovat písmeno/slovo, které po vás program požaduje, tedy které je napsané v horní části prostředního panelu. Vepisujete jej do textového pole, které se automaticky aktivuje po spuštění testu. Jakmile je písmeno/slovo napsáno, z textového pole automaticky zmizí a program po vás začne požadovat nové. Samozřejmě se vám napsaný výraz přičte do průběžného hodnocení, které spolu s aktuálním rekordem naleznete v panelu v dolní části okna. Pokud budete chtít testování při běhu zapauzovat, použijte zaškrtávací políčko v ovládacím panelu. Abyste se však nemuseli zdržovat manipulací s myší, stiskněte raději klávesovou zkratku Ctrl+P. Stejným způsobem poté program odpauzujete. Tlačítkem Ukončit test můžete testování ukončit i v jeho průběhu. V tom případě se test pozastaví a zobrazí se hláška pro potvrzení tohoto rozhodnutí, které tak lze dodatečně stornovat. Je možné zajistit, aby se výsledek testu uložil i po takovémto ukončení testování, ale o tom je řeč až v tématech sekce Pokročilá konfigurace."
        End If
        ' This text and the test-basics topic both refer to the Pokročilá konfigurace section by
        ' name. Renaming that section in the tree leaves both references pointing at a heading
        ' that no longer exists.
        If TreeView1.SelectedNode.Text = "Dialog Přehled testu" Then
            RichTextBox1.Text = "Dialog Přehled testu se zobrazí vždy po regulérním (tedy ne předčasně ukončeném) dokončení testování, pokud to není jinak nastaveno (viz témata v sekci Pokročilá konfigurace). Formulář informuje o dosaženém výsledku testování a umožňuje uložit výsledky do souboru. Pokud chcete formulář uźavřít, klepněte na tlačítko Zavřít. Pokud ještě předtím chcete uložit výsledky testu do souboru, použijte k tomu tlačítko Rozšířit >>. V rozšířené části okna můžete v textovém poli editovat text, který bude uložen, stejně jako můžete pomocí tlačítka Písmo... změnit jeho písmo změnit. Po dokončení editace textu klepněte na tlačítko Procházet... a vyberte umístění souboru, který budete ukládat. Poté už stačí jen klepnout na tlačítko Uložit a soubor je uložen. Soubor se ukládá ve formátu rtf, což je prakticky vylepšená obdoba formátu txt. Otevřete ho například pomocí programu WordPad, který je standardní součástí všech novějších systémů Windows."
        End If
        ' The limits quoted here (four slots for words and four for letters, a length of 0 to 84
        ' seconds) are plain numbers in prose. Nothing reads them from the test code, so they must
        ' be updated by hand if the limits change.
        If TreeView1.SelectedNode.Text = "Uživatelsky definovaný test" Then
            RichTextBox1.Text = "Pokud vám nevyhovují předdefinované konfigurace testů, využijte uživatelsky definované testy. Ty nabízejí možnost mít naráz až osm vlastních konfigurací testů (čtyři pro slova a čtyři pro písmena). Pokud chcete uživatelsky definovaný test nakonfigurovat, v jemu vyhrazené části v hlavním panelu si zvolte daný slot pro test (slot je vlastně to stejné jako uživatelský účet, jen neumožňuje mít několik celých Písmenek naráz, ale několik uživatelsky definovaných testů naráz), načež klikněte na tlačítko Konfigurovat. Vyplňte všechna textová pole výrazy, které chcete, aby se v databázi testu nacházely, určete délku testování v sekundách v rozmezí od 0 do 84 sekund a klepněte na tlačítko Uložit konfiguraci slotu. Po skončení práce klepněte na tlačítko Zavřít. Po nakonfigurování slotu už vám nic nebrání klepnout na tlačítko Spustit a začít testovat. Metodiku testování naleznete v příslušném tématu."
        End If
        ' The backup description names the Písmo..., Procházet..., Uložit and Zavřít buttons. The
        ' deletion topic below points readers to this topic, so renaming this node also means
        ' editing that reference.
        If TreeView1.SelectedNode.Text = "Zálohování výsledků testů" Then
            RichTextBox1.Text = "Výsledky testů můžete zazálohovat spuštěním příslušného formuláře z nabídky Testy. Příslušnému formuláři dominuje testové pole, sloužící jako editovatelný náhled souboru, který bude uložen. Jeho písmo můžete změnit klepnutím na tlačítko Písmo... V textovém poli v dolní části okna se zobrazuje umístění souboru, které zvolíte pomocí tlačítka Procházet... Po zvolení umístění stačí už jen klepnout na tlačítko Uložit a uzavřít formulář pomocí tlačítka Zavřít. Soubor se uloží ve formátu rtf, který snadno otevřete například programem WordPad, který je standardní součástí všech novějších systémů Windows."
        End If
        ' This text tells the reader to back up first through the backup topic. The reference is
        ' by wording only, so it keeps working only while that topic's node still exists in the
        ' tree.
        If TreeView1.SelectedNode.Text = "Vymazání výsledků testů" Then
            RichTextBox1.Text = "Výsledky testů můžete vymazat spuštěním příslušného formuláře z nabídky Testy v hlaním okně Písmenek. V příslušném formuláři vybíráte testy, jejichž výsledky se mají smazat, pomocí sady zaškrtávacích políček. Všechna políčka můžete zaškrtnout/odškrtnout pomocí tlačítka Zaškrtnout vše/Odškrtnout vše. Výsledky testů, jejichž políčka jsou zaškrtnuta, budou vymazány. Vymažete je pomocí tlačítka Vymazat. Pamatujte však, že nastavení už nepůjdou vrátit zpět. Ještě před vymazáním můžete výsledky zazálohovat pomocí tlačítka Zazálohovat výsledky testů (viz příslušné téma). Formulář uzavřete klepnutím na tlačítko Storno."
        End If
        ' The next four descriptions each begin with a parenthesised note naming a tab of the
        ' Nastavení dialog. Together they give a fixed order of tabs, and a new tab needs its own
        ' node and branch.
        If TreeView1.SelectedNode.Text = "Obecná nastavení" Then
            RichTextBox1.Text = "(Text se vztahuje k záložce Obecné ve formuláři Nastavení...) Zaškrtávací políčka Po spuštění zobrazit dialog Víte že... a Po spuštění zobrazit dialog Vyhledání aktualizací slouží k nastavení možnosti, zda se mají příslušné formuláře zobrazovat hned při startu programu. Políčko Pamatovat si jméno uživatelského účtu při přihlašování potom indikuje, zda se při spuštění má v přihlašovacím formuláři automaticky zobrazit zvolený uživatelský účet. Políčka Panel nástrojů, Stavový řádek a Popis testu informují, zda se mají zobrazit příslušné prvky hlavního formuláře. Políčka Klasický a Nadstandardní slouží k rozhodnutí, jaký vzhled má mít nabídka hlavního formuláře a panel nástrojů hlavního formuláře a integrovaného prohlížeče."
        End If
        ' The text counts "the first five" check boxes on the Testy tab. If boxes are added or
        ' removed there, the count in this literal stays as written.
        If TreeView1.SelectedNode.Text = "Nastavení testů" Then
            RichTextBox1.Text = "(Text se vztahuje k záložce Testy ve formuláři Nastavení...) K prvním pěti zaškrtávacím políčkům není potřeba publikovat komentář. O pátém se toho dozvíte více kliknutím na odkaz K čemu to je?, který se nachází hned vedle něj. Změněním políček Klasické a Barevné rozhodnete o podobě všech testovacích formulářů. Klasické nastavení se může hodit v případě, že vás standardní pestré barvy při testování rozrušují. Pokud vás při testování ruší i přehrávaná hudba, zaškrtněte políčko Změnit hlasitost hudby při spuštění okna testu a posuvníkem nastavte novou hodnotu hlasitosti hudby."
        End If
        ' The music options are described only as prose. A selection here reads no settings and
        ' plays nothing, so opening this topic never changes playback or volume.
        If TreeView1.SelectedNode.Text = "Nastavení hudby" Then
            RichTextBox1.Text = "(Text se vztahuje k záložce Hudba ve formuláři Nastavení...) Jednotlivými dvojicemi políček určujete vlastnosti hudby. Tlačítky Přehrát hudbu přehrajete zvolenou předdefinovanou hudbu nebo hudbu ze souboru. Posuvníkem v dolní části okna nastavujete hodnotu hlasitosti přehrávání hudby. Pokud chcete, aby přehrávání hudby po dalším spuštění programu začalo v té pozici, ve které po poslendím ukončení přestalo zaškrtněte zaškrtávací políčko Pamatovat si pozici přehrávání i po skončení."
        End If
        ' The shortcut tab text describes the check mark as meaning an item already has a
        ' shortcut. That rule belongs to the settings dialog, and this handler only displays the
        ' sentence.
        If TreeView1.SelectedNode.Text = "Nastavení klávesových zkratek" Then
            RichTextBox1.Text = "(Text se vztahuje k záložce Klávesové zkratky ve formuláři Nastavení...) Záložka Klávesové zkratky vám pomůže, pokud nějakou funkci děláte vícekrát a chcete si její provádění zkrátit definováním klávesové zkratky, nebo jste na zkratky jiného druhu zvyklí z jiných programů. Ze seznamu zaškrtávacích políček zvolte to, které se vztahuje k položce v nabídce, kterou chcete aktivovávat klávesovou zkratkou a v rozbalovacím seznamu v dolním části okna zvolte některou z možných klávesových zkratek. Zaškrtnutí u jednotlivých polí indikuje, zda je k dané položce již nějaká zkratka přiřazena."
        End If
        ' The file names quoted here (avatar1.PNG, Hudba1.mp3, skin_[barva].psk, Zvuk.mp3) and the
        ' default install folder are literal text. Renaming those files elsewhere would make the
        ' help wrong without any error.
        If TreeView1.SelectedNode.Text = "Změna předdefinovaných prvků" Then
            RichTextBox1.Text = "Pokud vám nevyhovují předdefinované avatary nebo hudba, můžete to snadno změnit. Program Písmenka totiž bere informaci o těchto prvcích ze souborů, které jsou přítomný v jeho kořenovém adresáři (standardně \Program Files\Písmenka 2007 Pro). Předdefinované avatary tu jsou pod jmény avatar1.PNG, avatar2.PNG, atd., předdefinovaná hudba potom pod jmény Hudba1.mp3, Hudba2.mp3, atd a předdefinované skiny pod jmény skin_[jeho barva].psk. Ve stejném formátu jsou loga skinů, jen s tou výjimkou, že mají příponu *.png. Zvuk, jenž se přehrává po správném napsání výrazu v testu, je zde pod názvem Zvuk.mp3. Soubory změníte tak, když je přepíšete. Nesprávné soubory (například hudba s formátem obrázku PNG) však mohou způsobit špatný chod nebo pád programu Písmenka."
        End If
        ' The export and import text refers to two menu items under Program by name. As with the
        ' other topics, nothing ties these names to the real menu captions.
        If TreeView1.SelectedNode.Text = "Export a import nastavení" Then
            RichTextBox1.Text = "Pokud budete přeinstalovávat počítač, nebo jen zkrátka chcete svá uživatelská nastavení zálohovat, jsou tu pro vás funce Exportovat nastavení a Importovat nastavení, přítomné v nabídce Program v hlavním formuláři programu. Pomocí funkce Export nastavení exportujete všechna uživatelská nastavení vašeho profilu (testy vyjímaje) do souboru s formátem rtf (který z bezpečnostních důvodů není doporučeno editovat). Pomocí funkce Import nastavení poté můžete z tohoto (nebo jiného, ale za předpokladu, že byl vytvořen aktuálně používanou verzí programu Písmenka) souboru načíst uživatelská nastavení rychle a jednoduše zpět."
        End If
        ' The skin text fixes two numbers in prose: five predefined skins and a recommended logo
        ' size of 80x157 pixels. Both must be changed here if the skin feature changes them.
        If TreeView1.SelectedNode.Text = "Práce se skiny" Then
            RichTextBox1.Text = "Skiny představují soubory (v případě Písmenek s příponou *.psk) s jejichž pomocí je možné měnit barevné schema aplikace. Pokud chcete změnit skin Písmenek, otevřete dialog Nastavení... (pomocí nabídky Program v hlavním formuláři) a přejděte na záložku Skiny. Pokud chcete použít jeden z pěti předdefinovaných skinů, klepněte na políčko Předdefinované skiny. Pokud chcete použít vlastní skin, klepněte na políčko Ze souboru. Po vybrání skinu klepněte na tlačítko OK a restartujte aplikaci. Pokud chcete vytvořit vlastní skin a následně ho použít prostřednictvím políčka Ze souboru, klepněte na tlačítko Vytvořit skin... V nově otevřeném formuláři vyplňte textové pole Jméno skinu a pomocí tlačítka Procházet... zvolte logo skinu, který vytváříte. Jeho doporučené rozlišení je 80x157 pixelů. Zkontrolovat rozlišení obrázku můžete prostřednictvím tlačítka Kontrola rozlišení. Pokud se rozlišení obrázku nebude shodovat s doporučeným, bude obrázek později roztažen. Po vybírání barev skinu pro jednotlivé komponenty formálářů použijte seznam Prvek pro konfiguraci barvy. Po zvolení komponenty klikněte na příslušnou barvu. Po dokončení konfigurace vlastností skinu klepněte na tlačítko Procházet... a zvolte umístění, kam se nový skin uloží. Následně klepněte na tlačítko Uložit skin a dialog uzavřete klepnutím na tlačítko Zavřít."
        End If
        ' This text and the next one both open with the same parenthesised pointer to the
        ' project's web pages. Editing that pointer means changing it in both literals.
        If TreeView1.SelectedNode.Text = "Vznik, historie a charakteristika" Then
            RichTextBox1.Text = "(Více o tomto tématu se dozvíte na oficiálních stránkách programu Písmenka, na http://www.typing-app.example.) Projekt Písmenek, jako funkcemi a využitím bohatého programu pro testování rychlosti psaní na klávesnici, vznikl z podnětu, který dal původní program Písmenka - jednoduchá aplikace, která uměla jen testovat pomocí základních dvou druhů testů. Autor Písmenek Professional se proto rozhodl vytvořit nový, lepší program stejného druhu a nabídnout jej co nejširší komunitě uživatelů. Kromě Písmenek 2007 Professional existuje i verze Lite, která za cenu ústupků eliminuje vysokou hardwarovou náročnost verze Professional a je tak určena pro slabší počítače. Více o ní naleznete na na začátku zmiňované domovské stránce programu Písmenka."
        End If
        ' The version mentioned at the end is part of the prose and is not compared with the
        ' running application's version.
        If TreeView1.SelectedNode.Text = "Plány do budoucna" Then
            RichTextBox1.Text = "(Více o tomto tématu se dozvíte na oficiálních stránkách programu Písmenka, na http://www.typing-app.example.) Písmenka 2007 Professional budou i nadále vyvíjena - software bude aktualizován jak prostřednictvím malých opravných aktualizací, tak větších balíčků, obsahujících více nových funkcí. Jestliže vývoj půjde dobře a nové nápady budou přibývat, dočkat bychom se mohli i verze 2008."
        End If
        ' This is the only description written in the first person. It is still a fixed literal,
        ' shown exactly like the other topics.
        If TreeView1.SelectedNode.Text = "O autorovi" Then
            RichTextBox1.Text = "Zde si dovolím malé odlehčení způsobené nejen tím, že toto bude snad jediný text v celém programu, psaný v první osobě. Jmenuji se Jan Novák a v době, kdy jsem tento program vyvíjel a kdy jsem psal tuto větu, mi bylo 13 let, zajímal jsem se o IT, s chutí jsem programoval, a vedl jsem blog na http://author-blog.example. Doufám, že se vám Písmenka 2007 Pro budou líbit. A když ne, zkuste jeho nedokonalosti včetně vysoké náročnosti na paměť ignorovat s tím, že jej dělal jakýsi ubohý třináctiletý fracek, jsou zadarmo a v některých ohledech přeci jen pomůžou. :-) To by bylo o mně asi tak všechno. Zkrátka nejsem moc zajímavá osoba. ;-)"
        End If
    End Sub

    ''' <summary>
    ''' This handler is attached to FormClosing but contains no statements. Closing therefore is
    ''' never cancelled, and no pane or selection state is stored when the window closes.
    ''' </summary>
    Private Sub Form26_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Puts the selected node's own caption into the pane instead of a description. This is useful
    ''' for checking the exact Text that the AfterSelect comparisons must match.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Needs a selected node. When the tree has no selection, SelectedNode is Nothing and
        ' reading its Text raises a NullReferenceException.
        RichTextBox1.Text = TreeView1.SelectedNode.Text
    End Sub

    ''' <summary>
    ''' Picking a term only copies its text into the search box. The description itself is always
    ''' set by TextBox2_TextChanged, so clicking a term and typing it go through the same lookup.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' ListBox2.Text is empty when no item is selected (SelectedIndex -1). That case leaves the
        ' search box alone, so anything the user typed is not wiped.
        If ListBox2.Text = "" Then
        Else
            ' Assigning TextBox2.Text raises TextBox2_TextChanged, which does the real lookup.
            ' Clicking a term and typing the same term therefore give the same pane text.
            TextBox2.Text = ListBox2.Text
        End If
    End Sub

    ''' <summary>
    ''' Fires on every keystroke. Only text equal to a whole index entry shows a description.
    ''' Partial input such as "Ava" matches no branch, and the pane keeps whatever it showed before.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        ' Each branch reads its term from ListBox2 by position and pairs it with a fixed
        ' description. That makes the order of the Items in the designer part of the mapping:
        ' inserting, removing or sorting an entry shifts every later description onto the wrong
        ' term. The list must hold at least 23 entries, because indexes 0 to 22 are read on every
        ' call.
        If TextBox2.Text = ListBox2.Items.Item(0).ToString Then
            ' Index 0 is paired with the update description. Whatever term the designer puts first
            ' in ListBox2 receives this text.
            RichTextBox1.Text = "Aktualizace je nová verze programu, tedy Písmenek. Většinou přináší jen malé množství novinek. Většinou se jedná jen o opravy chyb, maximálně o inovování některých funkcí. Čas od času však vyjde objemnější aktualizace, která přináší mnohem větší množství inovací. Každá aktualizace s sebou přináší i nové číslo verze, většinou ve tvaru x.x.xxx. Po nejnovějších aktualizacích pro program Písmenka se můžete poohlédnout pomocí formuláře Vyhledání aktualizací. Spustíte jej pomocí položky Vyhledat aktualizace v nabídce Nápověda na hlavním formuláři."
            ' Selecting the matching entry keeps the list in step with the typed text. This raises
            ' SelectedIndexChanged, which writes the same string back into TextBox2. The text does
            ' not actually change, so TextChanged does not fire again and the two handlers do not
            ' loop.
            ListBox2.SelectedIndex = 0
        End If
        ' If two list entries had identical text, both branches would match one input. The later
        ' branch would win, leaving its description in the pane and its index selected.
        If TextBox2.Text = ListBox2.Items.Item(1).ToString Then
            ' This one-sentence description is the shortest in the index, but it follows the same
            ' rule as the others: the position alone decides which term shows it.
            RichTextBox1.Text = "Aplikace je spustitelný soubor, povětšinou s příponou exe, jiným slovem počítačový program."
            ' Selecting the matching entry makes the list show which term the pane is describing,
            ' even when the user typed the term instead of clicking it.
            ListBox2.SelectedIndex = 1
        End If
        If TextBox2.Text = ListBox2.Items.Item(2).ToString Then
            ' This description refers to a menu item by its caption. Like every literal here, it
            ' is not checked against the main form's menu.
            RichTextBox1.Text = "Avatar je obrázek, ikonka, která symbolizuje daného uživatele. Slouží ke ztotožnění uživatele s profilem a v menší míře i k tomu, aby si podle ní uživatel svůj profil zapamatoval. V případě Písmenek můžete avatar měnit pomocí funkce Upravit profil v nabídce Program v hlavním formuláři."
            ListBox2.SelectedIndex = 2
        End If
        If TextBox2.Text = ListBox2.Items.Item(3).ToString Then
            ' Entries 3 and 10 have overlapping descriptions, one for formulář and one for okno. A
            ' shift between those two positions is easy to miss, so check each position against
            ' its text when editing the list.
            RichTextBox1.Text = "Formulář je jiný výraz pro dialog, pro windowsovské okno, ve kterém se zobrazuje dění. Proto se s tímto výrazem při práci s Písmenky tak často setkáváte."
            ListBox2.SelectedIndex = 3
        End If
        If TextBox2.Text = ListBox2.Items.Item(4).ToString Then
            RichTextBox1.Text = "Jako hlavní formulář aplikace označujeme to okno, které umožňuje základní práci s programem nebo slouží ke spouštění všech funkcí programu. V případě Písmenek je hlavním formulářem to okno, které se (s výjimkou Průvodce a dialogů Víte že... a Vyhledání aktualizací) zobrazí po přihlášení uživatele."
            ListBox2.SelectedIndex = 4
        End If
        If TextBox2.Text = ListBox2.Items.Item(5).ToString Then
            ' The shortcut description points to the Klávesové zkratky tab. It matches the topic
            ' of the same name in the tree, but the two texts are separate literals.
            RichTextBox1.Text = "Klávesová zkratka je pomyslný prvek, jenž zjednodušuje práci s programem. Pomocí stiskutí klávesy nebo kombinace kláves, resp. klávesové zkratky, se provede nějaká činnost. V programu Písmenka lze klávesové zkratky přiřazovat k některým položkám v nabídce a to pomocí záložky Klávesové zkratky v dialogu Nastavení..."
            ListBox2.SelectedIndex = 5
        End If
        If TextBox2.Text = ListBox2.Items.Item(6).ToString Then
            ' The term at position 6 must be the one this configuration text explains. Sorting
            ' ListBox2 alphabetically in the designer would break that pairing for every entry
            ' that moves.
            RichTextBox1.Text = "Jako konfigurace testu je v programu Písmenka označován každý jednotlivý test. Každý z testů v programu Písmenka přítomných je totiž originální - každý má jinou databázi výrazů, přičemž v uživatelsky definovaných testech ji definují sami uživatelé."
            ListBox2.SelectedIndex = 6
        End If
        If TextBox2.Text = ListBox2.Items.Item(7).ToString Then
            RichTextBox1.Text = "Kořenový adresář je výraz, označující základní složku daného programu. Většinou to je umístění, ve kterém bývá přítomen hlavní, většinou exe soubor aplikace. Kořenový adresář však může mít i webová stránka. V případě Písmenek je kořenovým adresářem složka \Program Files\Písmenek 2007 Pro, pokud ji uživatel před instalací nezmění."
            ListBox2.SelectedIndex = 7
        End If
        If TextBox2.Text = ListBox2.Items.Item(8).ToString Then
            ' Position 8 carries the licence description, which points to the O programu window.
            ' The pointer is prose only, and nothing here opens that window.
            RichTextBox1.Text = "Licenční ujednání je text, smlouva mezi výrobcem softwaru (nebo čehokoli jiného) a jeho uživatelem, týkající se především autorských práv. Označuje, jaká práva si autor softwaru stanovuje, resp. v jakém měřítku může uživatel software využívat. Písmenka 2007 Pro jsou freewarovým, bezplatným softwarem, což se ostatně můžete dočíst v licenčním ujednání, které se nachází ve formuláři O programu. Spustíte jej pomocí nabídky Nápověda na hlavním formuláři."
            ListBox2.SelectedIndex = 8
        End If
        If TextBox2.Text = ListBox2.Items.Item(9).ToString Then
            RichTextBox1.Text = "Nabídka je označení pro objekt v okně, typicky přítomný v hlavním nebo důležitějším formuláři aplikace. Slouží ke spouštění všech dostupných funkcí programu. Skládá se s několika podnabídek, jejichž rozbalením se zobrazí jednotlivé položky nabídky."
            ListBox2.SelectedIndex = 9
        End If
        If TextBox2.Text = ListBox2.Items.Item(10).ToString Then
            RichTextBox1.Text = "Okno, též formulář, někdy i dialog, je označení pro objekt typický pro operační systémy Windows (dnes ale třeba i pro Linux). V okně se zobrazují všechny vizuální prvky aplikace."
            ListBox2.SelectedIndex = 10
        End If
        If TextBox2.Text = ListBox2.Items.Item(11).ToString Then
            ' As with every branch, a complete match also moves the list selection to this
            ' position. Partial text leaves the earlier selection in place.
            RichTextBox1.Text = "Panel nástrojů je objekt, nacházející se povětšinou v hlavním okně aplikace. Slouží k rychlému používání frekventovaně využívaných funkcí. Jeho součástí bývají ikony, zastupující funkce, objevit se však může třeba i textové pole nebo rozbalující se seznam."
            ListBox2.SelectedIndex = 11
        End If
        If TextBox2.Text = ListBox2.Items.Item(12).ToString Then
            RichTextBox1.Text = "Průvodce je dialog, který by měl uživatele seznámit se základním ovládáním aplikace a dovolit mu ji alespoň zčásti nakonfigurovat. To vše v přehledném a jednoduchém prostředí, kde jsou jednotlivé kroky dopodrobna vysvětleny. V případě Písmenek spustíte Průvodce pomocí položky Průvodce programem Písmenka v nabídce Program na hlavním formuláři."
            ListBox2.SelectedIndex = 12
        End If
        If TextBox2.Text = ListBox2.Items.Item(13).ToString Then
            ' The login description at position 13 covers the same subject as the first topic in
            ' the tree. The two texts are separate literals, so editing one does not change the
            ' other.
            RichTextBox1.Text = "Přihlašování a odhlašování jsou jedny z nejzákladnějších dějů, které uživatel vykonává v aplikaci, která podporuje uživatelské účty. Při přihlášení se program spustí spolu s načtením uživatelských dat, po odhlášení se neuložená data uloží (pokud si to uživatel nebude přát změnit) a aplikace se ukončí."
            ListBox2.SelectedIndex = 13
        End If
        If TextBox2.Text = ListBox2.Items.Item(14).ToString Then
            RichTextBox1.Text = "Původní Písmenka jsou v programu Písmenka slovním spojením, jenž označuje program, který byl inspirací pro vznik Písmenek 2007 Professional. Písmenka 2007 Pro původní Písmenka převyšují množstvím funkcí, za kterýmžto účelem také vznikla."
            ListBox2.SelectedIndex = 14
        End If
        If TextBox2.Text = ListBox2.Items.Item(15).ToString Then
            ' The default shortcut named in this text is prose. A user who reassigns shortcuts in
            ' the settings will still read the default here.
            RichTextBox1.Text = "Skin je textový soubor (v případě Písmenek s příponou *.psk), který umožňuje měnit grafické nastavení programu. Písmenka umožňují používat skiny za pomoci dialogu Nastavení... (standardně Ctrl+N) a jeho záložky Skiny."
            ListBox2.SelectedIndex = 15
        End If
        If TextBox2.Text = ListBox2.Items.Item(16).ToString Then
            ' The slot names quoted here (Test 1 to Test 4) must agree with the user-defined test
            ' topic in the tree, which gives the same limit of four slots per kind.
            RichTextBox1.Text = "Slot je vlastně profil uživatelsky definovaného účtu. Jednotlivé sloty jsou označovány jako Test 1, Test 2, Test 3 a Test 4 a to jak v uživatelsky definovaných testech písmen, tak slov. Sloty slouží k tomu, aby mohlo vedle sebe v jednom uživatelském účtu existovat více uživatelsky definovaných testů naráz."
            ListBox2.SelectedIndex = 16
        End If
        If TextBox2.Text = ListBox2.Items.Item(17).ToString Then
            RichTextBox1.Text = "Stavový řádek je prvek, který se obvykle vyskytuje v dolní části hlavního okna aplikace. Slouží k aktuálnímu podávání informací. V případě Písmenek stavový řádek informuje o aktuálním datu a čase a v případě najetí myší na položku v nabídce tuto stručně popisuje."
            ListBox2.SelectedIndex = 17
        End If
        If TextBox2.Text = ListBox2.Items.Item(18).ToString Then
            ' This description is about the help itself. Its position in the list still decides
            ' which term shows it.
            RichTextBox1.Text = "Témata nápovědy jsou základním prvkem nápovědy. Měla by poskytovat kompletní informačí materiál pro ovládání programu. Po prostudování jejich příslušné části by měl být uživatel schopen daný problém bez problémů vyřešit."
            ListBox2.SelectedIndex = 18
        End If
        If TextBox2.Text = ListBox2.Items.Item(19).ToString Then
            RichTextBox1.Text = "Uživatelská nastavení jsou nastavení, která se ukládají v závislosti na krocích uživatele. V aplikacích, které podporují více uživatelských účtů, můžeme říci, že se jedná o nastavení, která jsou samostatná pro každý uživatelský účet."
            ListBox2.SelectedIndex = 19
        End If
        If TextBox2.Text = ListBox2.Items.Item(20).ToString Then
            RichTextBox1.Text = "Uživatelsky konfigurovaný test je v aplikaci Písmenka zvláštním druhem testu, který obsahuje uživatelem nakonfigurovanou databázi výrazů. Test obsahuje několik podtestů, slotů, umožňujících, aby v jednom profilu mohlo vedle sebe existovat více uživatelsky konfigurovaných testů naráz."
            ListBox2.SelectedIndex = 20
        End If
        If TextBox2.Text = ListBox2.Items.Item(21).ToString Then
            ' The limit of ten user accounts is stated only in this literal. Nothing in this class
            ' counts accounts or enforces the limit.
            RichTextBox1.Text = "Uživatelský účet je pomyslný prvek, který pod sebou sdružuje uživatelská nastavení. Některé aplikace podporují uživatelské účty, jiné ne. V aplikaci Písmenka je možné vytvořit až deset uživatelských účtů."
            ListBox2.SelectedIndex = 21
        End If
        ' Index 22 is the last entry read. A 24th term added to the designer list gets no
        ' description until it has its own branch here.
        If TextBox2.Text = ListBox2.Items.Item(22).ToString Then
            ' The last description is paired with position 22. Entries after it in the designer
            ' list can be selected, but the pane does not change for them.
            RichTextBox1.Text = "Záhlaví okna je nejhornější část okna, obsahující povětšinou ikonku programu a titulek na levé straně a tlačítka pro ovládání na straně pravé. O záhlaví okna jste mohli slyšet v souvislosti s tlačítkem s ikonkou otazníku, které přináší nápovědu přímo do složitějších oken."
            ' When typed text matches no entry, no SelectedIndex assignment runs. The list keeps
            ' highlighting the last matched term while the box holds different text.
            ListBox2.SelectedIndex = 22
        End If
    End Sub

    ''' <summary>
    ''' Short usage help in a modal information box. Each vbCr starts a new line, and the doubled
    ''' vbCr leaves a blank line before the pointer to the Průvodce.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' This box has the same three-part layout as the one in Button2_Click but names the tabs
        ' Obsah/Rejstřík. The two messages are separate literals, so editing one does not change
        ' the other.
        MsgBox("Ze seznamů v záložkách Obsah/Rejstřík vybíráte témata/výrazy, jejichž popis chcete zobrazit v pravém rámečku." & vbCr & _
        "Do textového pole v záložce Rejstřík můžete vepisovat názvy výrazů, které budou vyhledány." & vbCr & vbCr & _
        "Pro bližší popis použití nápovědy v programu obecně spusťte z hlavního formuláře Průvodce programem Písmenka.", vbInformation)
    End Sub

    ''' <summary>
    ''' Lays the user's skin colours over the designer colours before the window is first shown.
    ''' </summary>
    Private Sub Form26_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Initial focus goes to the Zavřít button, not to the tab control, the topic tree or the
        ' search box.
        Button1.Select()
        'nastavení barev
        On Error Resume Next
        ' GetSetting reads from the Visual Basic program-settings area of the registry, in a
        ' section named by Form1.Label1.Text, and returns an empty string when the key is missing.
        ' Only the predefined skin "Klasický (výchozí)" keeps the designer colours. Any other
        ' combination, including settings never saved, loads the skin colours. VB's And evaluates
        ' both GetSetting calls even when the first is already false.
        If GetSetting(Application.ProductName, Form1.Label1.Text, "skin_zpusob") = "preddef" And GetSetting(Application.ProductName, Form1.Label1.Text, "skin_preddef") = "Klasický (výchozí)" Then
        Else
            ' Lines(4) sets the window background. Indexes count from zero, so indexes 4 to 10 are
            ' RTF4's fifth to eleventh lines. If RTF4 has fewer lines, the failing read raises an
            ' error. On Error Resume Next then skips just that assignment, and the control keeps
            ' its designer colour.
            Me.BackColor = Color.FromName(Form1.RTF4.Lines(4))
            ' Color.FromName turns a known colour name into that colour; for example, "Navy" in
            ' the sixth line makes the text of both Label1 and Label2 navy. Because one line feeds
            ' both labels, they always share a colour.
            Label1.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            ' Each read of RTF4.Lines rebuilds the array from the box's current text. The 17 reads
            ' in this block each do that work again, which is cheap for a short list.
            Label2.ForeColor = Color.FromName(Form1.RTF4.Lines(5))
            ' Only Button1's text colour comes from the skin. Its background stays the one set in
            ' the designer.
            Button1.ForeColor = Color.FromName(Form1.RTF4.Lines(6))
            TreeView1.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            TextBox2.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            ListBox2.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            ListView1.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            RichTextBox1.BackColor = Color.FromName(Form1.RTF4.Lines(7))
            RichTextBox1.ForeColor = Color.FromName(Form1.RTF4.Lines(9))
            GroupBox1.BackColor = Color.FromName(Form1.RTF4.Lines(8))
            Label4.ForeColor = Color.FromName(Form1.RTF4.Lines(10))
            Label5.ForeColor = Color.FromName(Form1.RTF4.Lines(10))
            Label6.ForeColor = Color.FromName(Form1.RTF4.Lines(10))
            TreeView1.ForeColor = Color.FromName(Form1.RTF4.Lines(10))
            TextBox2.ForeColor = Color.FromName(Form1.RTF4.Lines(10))
            ' This is the last skin assignment. ListView1 gets a background above but no
            ' ForeColor, so its text keeps the designer colour under every skin.
            ListBox2.ForeColor = Color.FromName(Form1.RTF4.Lines(10))
        End If
    End Sub
End Class
