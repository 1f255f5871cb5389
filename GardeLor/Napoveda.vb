''' <summary>
''' A help window in which picking a topic in TreeView1 fills TextBox1 with a fixed Czech help text
''' for that topic. The AfterSelect handler maps each node's Name to one string literal. Load fills
''' the box with the same text as the "Funkce" topic, so the window opens with content before any
''' node is picked. Closing the window re-enables HlavniOkno and clears its TopMost flag. This form
''' sets neither of those two values itself; it only undoes them.
''' </summary>
Public Class Napoveda


    ''' <summary>
    ''' Topics are matched by the node's Name property, not by the label shown in the tree. Renaming
    ''' a node in the designer without changing its case here sends that node to Case Else, which
    ''' blanks the text.
    ''' </summary>
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        ' In AfterSelect, SelectedNode already points at the newly selected node. Reading it here
        ' gives the same node that e.Node carries.
        Select Case TreeView1.SelectedNode.Name
            Case "Funkce"
                ' This string must stay identical to the one assigned in Napoveda_Load. If only
                ' one copy is edited, the text on opening the window will differ from the text
                ' shown after clicking "Funkce".
                TextBox1.Text = "Tyto funkce usnadňují práci v programu a zároveň se využívají ke kontrole zaměstnanců." & vbNewLine & vbNewLine & _
                    " - na formulářích je vedle předmětu tlačítko ..., pomocí něhož lze vyhledávat cenu zboží přímo na internetu." & vbNewLine & vbNewLine & _
                    " - program Zastavárník obsahuje kontrolní mechanismus hodnocení jednotlivých zákazníků. Jeho využíváním se maximálně snižuje riziko uzavření nevýhodné smlouvy." & vbNewLine & vbNewLine & _
                    " - díky funkci každodenního automatického převodu propadlých zástav a jejich tisk, není nutné propadlé zástavy převádět ručně." & vbNewLine & vbNewLine & _
                    " - doporučenou prodejní cenu určuje a zapisuje zaměstnanec při vytvoření nové smlouvy. Umožňuje kontrolu zaměstnanců, zda jsou schopni odhadnou správnou budoucí prodejní cenu, pokud se zboží automaticky převedede do VaP. " & vbNewLine & vbNewLine & _
                " - eviduje u každé zástavy takzvanou doporučenou prodejní cenu, která se po převedení do výkupu a prodeje využívá jako automatická prodejní cena. Cena takto určená se dá v náhledu výkupu a prodeje upravovat. " & vbNewLine & vbNewLine & _
                " - prodlužování zástav je také automatické stačí pouze vyplnit příslušné údaje. Program automaticky ukončí smlouvu a vystaví novou." & vbNewLine & vbNewLine & _
                " - široké spektrum přednastavení od ceny za drahé kovy až po počet dnů převodu zástavy do výkupu a prodeje." & vbNewLine & vbNewLine & _
                " - program hlídá také záruku na prodané zboží." & vbNewLine & vbNewLine & _
                " - v nastavení obsahuje formulář evidence drahých kovů." & vbNewLine & vbNewLine & _
                " - při opakujících se zástavách umí vytvářet kopie smluv."
            Case "Prihlaseni"
                TextBox1.Text = "Přidávání nových osob oprávněných k používání programu ZASTAVÁRNÍK se provádí v nastavení. Úpravy může PROVÁDĚT POUZE ADMINISTRÁTOR."
            ' The key contains a space, "P admin", so the node's Name must contain it exactly. The
            ' same applies to "P obsluha" below.
            Case "P admin"
                ' Bullets here are joined with single vbNewLine breaks. The longer topics use
                ' double breaks, so these lines sit closer together in TextBox1.
                TextBox1.Text = "Oprávněný administrátor může měnit veškerá nastavení programu." & vbNewLine & " - kontrolovat výsledky." & vbNewLine & " - kontrolovat docházku." & vbNewLine & " - upravovat texty smluv." & vbNewLine & " - měnit čásku na pokladně." & vbNewLine & " - rušit položky." & vbNewLine & " - má práva na změny nákupních i prodejních cen v maloobchodu." & vbNewLine & " - více informací v popisu nastaneví...."
            Case "P obsluha"
                TextBox1.Text = "Nemá přístup ke všem možnostem programu jako jsou například: rušení smluv, přístup do nastavení programu."
            Case "Zastavarna"
                TextBox1.Text = "Využívá výhod automatických pomocníků od kopie zástavy, až po automatický převod propadlých zástav do výkupu a prodeje."
            Case "Nastaveni"
                ' The items are joined with vbNewLine & vbNewLine, which leaves a blank line
                ' between them. The line continuations with _ keep the whole text as one
                ' expression, built only when this topic is selected.
                TextBox1.Text = "Součástní nastavení jsou:" & vbNewLine & vbNewLine & _
                " - všeobecné nastavení programu od čísel smluv, až po umístění zálohy." & vbNewLine & vbNewLine & _
                " - doplňování administrátorů a uživatelů." & vbNewLine & vbNewLine & _
                " - výsledky hospodaření. Výsledky zastavárny obsahují graf který má dva sloupce. Červený sloupec znázorňuje přijaté zástavy a zelený ukončené zástavy. V ideálním stavu jsou oba ukazatele ve stejné výši. " & vbNewLine & vbNewLine & _
                " - v soupisu drahých kovů je možné filtrování dle vašeho zadání." & vbNewLine & vbNewLine & _
                " - docházka zaznamanává zapnutí a vypnutí programu." & vbNewLine & vbNewLine & _
                " - přidávání skupin." & vbNewLine & vbNewLine & _
                " - úprava smluv(Zastavárny, VaP, Komise, Prodejní doklad)." & vbNewLine & vbNewLine & _
                " - firemní údaje nelze upravovat. Jakékoli změny provádíme do 24h." & vbNewLine & vbNewLine & _
                " - licence."
            Case "VIP"
                ' Like the other cases, this text is rebuilt and reassigned on every selection, so
                ' re-selecting the node just shows it again.
                TextBox1.Text = "VIP program:" & vbNewLine & vbNewLine & _
                " - lze zapnout i vypnout, záleží na Vás zda chcete výhody pro dobré zákazníky používat ." & vbNewLine & vbNewLine & _
                " - zákazník musí splnit tři druhy podmínek, aby se stal VIP." & vbNewLine & vbNewLine & _
                " - dle hodnocení, záleží na zařazení hodnocení zákazníka. " & vbNewLine & vbNewLine & _
                " - na objemu vypůjčených a zároveň také vrácených prostředků." & vbNewLine & vbNewLine & _
                " - na počtu uzavřených smluv." & vbNewLine & vbNewLine & _
                " - přidávání skupin."
            ' Any node whose Name matches no case gets an empty box instead of the previous
            ' topic's text. This includes parent or grouping nodes.
            Case Else
                TextBox1.Text = ""
        End Select
    End Sub

    ''' <summary>
    ''' Runs however the window closes, so GardeLor ends up enabled and no longer topmost.
    ''' </summary>
    Private Sub Napoveda_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The handler never sets e.Cancel, so the close goes ahead. HlavniOkno is restored while
        ' this form still exists.
        HlavniOkno.TopMost = False
        ' Without this step, HlavniOkno would stay disabled after the help window is gone and
        ' would accept no input.
        HlavniOkno.Enabled = True
    End Sub

    Private Sub Napoveda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' No tree node is selected here, so AfterSelect has not run yet. Without this assignment
        ' the box would be empty until the first click. The text matches the "Funkce" case but no
        ' node is highlighted to show that.
        TextBox1.Text = "Tyto funkce usnadňují práci v programu a zároveň se využívají ke kontrole zaměstnanců." & vbNewLine & vbNewLine & _
                " - na formulářích je vedle předmětu tlačítko ..., pomocí něhož lze vyhledávat cenu zboží přímo na internetu." & vbNewLine & vbNewLine & _
                " - program Zastavárník obsahuje kontrolní mechanismus hodnocení jednotlivých zákazníků. Jeho využíváním se maximálně snižuje riziko uzavření nevýhodné smlouvy." & vbNewLine & vbNewLine & _
                " - díky funkci každodenního automatického převodu propadlých zástav a jejich tisk, není nutné propadlé zástavy převádět ručně." & vbNewLine & vbNewLine & _
                " - doporučenou prodejní cenu určuje a zapisuje zaměstnanec při vytvoření nové smlouvy. Umožňuje kontrolu zaměstnanců, zda jsou schopni odhadnou správnou budoucí prodejní cenu, pokud se zboží automaticky převedede do VaP. " & vbNewLine & vbNewLine & _
            " - eviduje u každé zástavy takzvanou doporučenou prodejní cenu, která se po převedení do výkupu a prodeje využívá jako automatická prodejní cena. Cena takto určená se dá v náhledu výkupu a prodeje upravovat. " & vbNewLine & vbNewLine & _
            " - prodlužování zástav je také automatické stačí pouze vyplnit příslušné údaje. Program automaticky ukončí smlouvu a vystaví novou." & vbNewLine & vbNewLine & _
            " - široké spektrum přednastavení od ceny za drahé kovy až po počet dnů převodu zástavy do výkupu a prodeje." & vbNewLine & vbNewLine & _
            " - program hlídá také záruku na prodané zboží." & vbNewLine & vbNewLine & _
            " - v nastavení obsahuje formulář evidence drahých kovů." & vbNewLine & vbNewLine & _
            " - při opakujících se zástavách umí vytvářet kopie smluv."
    End Sub

End Class
