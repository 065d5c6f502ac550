''' <summary>
''' Companion window that lists the sponsor stores and hands the chosen store's link to the main
''' window's browser. The store names exist in two places: the Items list of ListBox1 and the string
''' tests in ListBox1_DoubleClick. A store works only when both spellings agree character for
''' character.
''' </summary>
Public Class frmSites

    ''' <summary>
    ''' Nothing is loaded at run time; every store comes from the Items list set up in
    ''' InitializeComponent. Adding a store takes an entry there plus a matching branch in
    ''' ListBox1_DoubleClick.
    ''' </summary>
    Private Sub frmSites_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Hides rather than closes, so this instance and its current selection stay alive for the next
    ''' time the window is shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Hiding keeps this instance and everything in ListBox1 alive. Form.Load fires only before
        ' an instance is first displayed, so showing the same instance again later does not run
        ' frmSites_Load a second time. The title-bar close box is not routed through this button
        ' and follows the form's normal Close behaviour instead.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Maps the double-clicked store to its sponsor link by comparing ListBox1.Text with each store
    ''' name in turn. The lookup uses the item's text, not its index, so the alphabetical reordering
    ''' from Sorted = True cannot attach a link to the wrong store. The tests are separate Ifs with
    ''' no ElseIf or Exit Sub, so every test runs on each double-click. Because each item text is
    ''' distinct, at most one branch navigates. If two branches ever test the same text, both
    ''' Navigate calls run in order. Text that matches no branch, including a double-click with
    ''' nothing selected, leaves the form open and navigates nowhere. Double-clicking the blank area
    ''' below the last item does not change the selection. In that case the previously selected
    ''' store is opened again.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' Every branch follows the same three steps: test the exact item text, navigate the main
        ' browser, then hide this window. A new store should copy the pattern exactly, with the
        ' text written as the list item shows it, letter case included.
        If ListBox1.Text = "Netflix" Then
            ' frmMain here is the Visual Basic default instance of that form. If the main window
            ' were created some other way with New, this call would drive a different frmMain and
            ' its own WebBrowser1. Every link shares the same path and the same catid value,
            ' copied as written. Only the id part changes, as "number:slug". For this store that
            ' is id=163:netflix.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=163:netflix")
            ' Navigate only starts the page load and returns, so the window hides at once while
            ' WebBrowser1 keeps loading. Hiding after the call means the link is already handed
            ' over before the list disappears.
            Me.Hide()
        End If

        ' "Personal Creations" and "Personal Concepts" share a first word. The whole string is
        ' compared, so the two never answer for each other.
        If ListBox1.Text = "Personal Creations" Then
            ' As in every branch, the link is a fixed literal, and nothing here builds it from
            ' ListBox1.Text. Renaming the list item changes neither the id number nor the slug,
            ' and the test in the If above must then be edited to the new text by hand. Here the
            ' slug personal-creations is the name lowercased with its one space turned into a
            ' hyphen.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=179:personal-creations")
            ' Control does not leave the handler here. The remaining Ifs still run, and Hide
            ' leaves the selection untouched, so each of them reads the same ListBox1.Text,
            ' "Personal Creations". No other literal equals that text, so none of them navigates
            ' or hides again.
            Me.Hide()
        End If

        ' Under Option Compare Binary, the Visual Basic default, "=" on strings compares character
        ' codes one by one, so case and every space count. Under Option Compare Text the same test
        ' would ignore case. Nothing here trims the text, so an item reading "Sun & Ski Sports "
        ' with a trailing space would not match.
        If ListBox1.Text = "Sun & Ski Sports" Then
            ' In the URL, "&" separates the task, catid and id parameters, so the store name's own
            ' "&" is absent from the id value: "Sun & Ski Sports" gives sun-ski-sports. A raw "&"
            ' inside that value would end the id parameter early and start a new parameter.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=223:sun-ski-sports")
            ' Hide runs once per matching branch. Calling it on a window that is already hidden
            ' changes nothing more, so even two matching branches would leave this form in the
            ' same hidden state.
            Me.Hide()
        End If

        ' The test uses the item text exactly as it appears in the list, apostrophe included. In
        ' the slug the apostrophe becomes a hyphen: "Kolh's" gives kolh-s.
        If ListBox1.Text = "Kolh's" Then
            ' The If above holds an apostrophe inside a double-quoted literal. Visual Basic reads
            ' it there as plain text, not as the start of a comment; only a double quote inside
            ' the literal would need doubling.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=135:kolh-s")
            Me.Hide()
        End If

        ' "Office Max" and "Office Depot" differ only after the first word. Whole-string equality
        ' keeps them apart.
        If ListBox1.Text = "Office Max" Then
            ' Each literal is a complete absolute address with scheme and host. Navigate receives
            ' no base address from anywhere else, so shortening the string to a path alone would
            ' change what WebBrowser1 is asked to open.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=169:office-max")
            Me.Hide()
        End If

        ' A dot in the store name becomes a hyphen in the slug: "Shoes.com" gives shoes-com, not
        ' shoes.com.
        If ListBox1.Text = "Shoes.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=204:shoes-com")
            Me.Hide()
        End If

        ' ListBox1.Text returns the selected item's text exactly as stored. This test therefore
        ' passes only for "Constant Contact" written with one space between the words;
        ' "ConstantContact" or a doubled space would fall through every branch.
        If ListBox1.Text = "Constant Contact" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=60:constant-contact")
            Me.Hide()
        End If

        ' Compared as spelled in the list. Correcting the spelling here alone would stop this
        ' store from matching.
        If ListBox1.Text = "Famous Footware" Then
            ' The slug famous-footware follows the list spelling too. If the spelling ever
            ' changes, the test text and the slug are separate literals and each must be edited on
            ' its own.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=87:famous-footware")
            Me.Hide()
        End If

        ' Slug example: "Anna's Linens" lowercases to anna-s-linens. The apostrophe turns into a
        ' hyphen and the space into a hyphen.
        If ListBox1.Text = "Anna's Linens" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=21:anna-s-linens")
            Me.Hide()
        End If

        ' The same apostrophe rule as "Kolh's" applies: "Chico's" gives chico-s, with the
        ' possessive s kept as its own hyphen-separated piece.
        If ListBox1.Text = "Chico's" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=54:chico-s")
            Me.Hide()
        End If

        ' Slug example: "Crabtree & Evelyn" gives crabtree-evelyn. A spaced "&" leaves no extra
        ' hyphen behind.
        If ListBox1.Text = "Crabtree & Evelyn" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=63:crabtree-evelyn")
            Me.Hide()
        End If

        ' Two plain words: "Stumps Party" lowercases to "stumps party", and the space becomes a
        ' hyphen, giving stumps-party.
        If ListBox1.Text = "Stumps Party" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=221:stumps-party")
            Me.Hide()
        End If

        ' The list sorts names that start with digits ahead of letters. That affects only the
        ' display; this test matches on text, so its position is irrelevant.
        If ListBox1.Text = "123Print" Then
            ' Digits pass into the slug unchanged and only letter case changes: "123Print" gives
            ' 123print. No hyphen is added where the digits meet the letters.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=13:123print")
            Me.Hide()
        End If

        If ListBox1.Text = "Banana Republic" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=26:banana-republic")
            Me.Hide()
        End If

        ' A capital letter inside a name does not start a new slug word: "BookIt.com" gives
        ' bookit-com, where only the dot produces a hyphen.
        If ListBox1.Text = "BookIt.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=39:bookit-com")
            Me.Hide()
        End If

        ' The apostrophe and each of the two spaces give one hyphen each, and "Of" is lowercased:
        ' "Coffee's Of Hawaii" gives coffee-s-of-hawaii. "CoffeeForLess" is a separate branch
        ' further down with its own link.
        If ListBox1.Text = "Coffee's Of Hawaii" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=59:coffee-s-of-hawaii")
            Me.Hide()
        End If

        If ListBox1.Text = "Disney Store" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=77:disney-store")
            Me.Hide()
        End If

        ' The dot rule applied to a single word: "Drugstore.com" gives drugstore-com.
        If ListBox1.Text = "Drugstore.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=80:drugstore-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Foot Locker" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=92:foot-locker")
            Me.Hide()
        End If

        ' Camel-cased names such as this one, "GoToMeeting" and "TigerDirect" collapse into one
        ' lowercase slug word with no hyphens: "GameFly" gives gamefly.
        If ListBox1.Text = "GameFly" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=98:gamefly")
            Me.Hide()
        End If

        If ListBox1.Text = "Hammacher Schlemmer" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=107:hammacher-schlemmer")
            Me.Hide()
        End If

        If ListBox1.Text = "Holabird Sports" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=111:holabird-sports")
            Me.Hide()
        End If

        ' "Horse.com", "Dog.com", "Bird.com", "Fish.com" and "Ferret.com" are separate branches
        ' with the same ".com" ending. Each compares its own full text, so the shared suffix never
        ' lets one match another.
        If ListBox1.Text = "Horse.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=116:horse-com")
            Me.Hide()
        End If

        ' "Hotwire" is a separate test from "Hotels.com" and "Hotel Indigo". Sharing the letters
        ' "Hot" has no effect under whole-string equality.
        If ListBox1.Text = "Hotwire" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=119:hotwire")
            Me.Hide()
        End If

        ' "Little Tikes" and "Little Giant Ladders" share their first word and sit far apart among
        ' the tests. The distance does not matter, because every If runs against the same text.
        If ListBox1.Text = "Little Tikes" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=141:little-tikes")
            Me.Hide()
        End If

        If ListBox1.Text = "Lucky Brand" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=144:lucky-brand")
            Me.Hide()
        End If

        If ListBox1.Text = "Luggage Online" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=145:luggage-online")
            Me.Hide()
        End If

        ' The dot rule again: "Magazines.com" gives magazines-com.
        If ListBox1.Text = "Magazines.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=149:magazines-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Motherhood Maternity" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=156:motherhood-maternity")
            Me.Hide()
        End If

        ' Kept apart from "Office Max" by the whole-string comparison; shares no link with it.
        If ListBox1.Text = "Office Depot" Then
            ' "Office Depot" also ends like "Home Depot", which has its own branch and its own
            ' link. Neither test can match the other's text.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=168:office-depot")
            Me.Hide()
        End If

        ' Compared exactly as the item is spelled in the list, and the slug follows that same
        ' spelling.
        If ListBox1.Text = "Parl Plazas Hotels" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=176:parl-plazas-hotels")
            Me.Hide()
        End If

        ' The list sorts this under "T" because of the leading "The". Anyone scanning the list for
        ' "Popcorn" will not find it under "P".
        If ListBox1.Text = "The Popcorn Factory" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=184:the-popcorn-factory")
            Me.Hide()
        End If

        ' "ProFlowers" gives proflowers; the capital F inside the name adds no hyphen.
        If ListBox1.Text = "ProFlowers" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=186:proflowers")
            Me.Hide()
        End If

        ' "Sam Ash" and "Sam's Club" start alike but are separate items with separate links;
        ' neither test matches the other.
        If ListBox1.Text = "Sam Ash" Then
            ' The slug sam-ash has one hyphen for its single space. "Sam's Club", further down,
            ' gives sam-s-club, because its apostrophe becomes a hyphen as well.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=197:sam-ash")
            Me.Hide()
        End If

        ' Three words with a spaced "&" between the first two: "Sandals & Beaches Resorts" gives
        ' sandals-beaches-resorts, again with no double hyphen where the "&" stood.
        If ListBox1.Text = "Sandals & Beaches Resorts" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=199:sandals-beaches-resorts")
            Me.Hide()
        End If

        If ListBox1.Text = "Sierra Trading Post" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=206:sierra-trading-post")
            Me.Hide()
        End If

        ' A one-word name with nothing to convert: "Soffe" gives soffe, its lowercase form.
        If ListBox1.Text = "Soffe" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=210:soffe")
            Me.Hide()
        End If

        ' "West Marine" and "Westin Hotels & Resorts" share the letters "West". Whole-string
        ' equality keeps them apart, even though one name begins with the other's first four
        ' letters.
        If ListBox1.Text = "West Marine" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=247:west-marine")
            Me.Hide()
        End If

        ' "123InkJets" and "123Print" share a prefix and are told apart only by the full-string
        ' comparison.
        If ListBox1.Text = "123InkJets" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=12:123inkjets")
            Me.Hide()
        End If

        ' Hyphens in the name pass straight through to the slug, so 1-800-petmeds is unchanged
        ' apart from case.
        If ListBox1.Text = "1-800-petmeds" Then
            ' Compare "1800-pools.com" further down: the hyphens in its name also stay, while its
            ' dot turns into a hyphen.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=14:1-800-petmeds")
            Me.Hide()
        End If

        ' A single-letter word keeps its own slug piece: "A Pea in the Pod" gives
        ' a-pea-in-the-pod, five pieces joined by four hyphens.
        If ListBox1.Text = "A Pea in the Pod" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=16:a-pea-in-the-pod")
            Me.Hide()
        End If

        ' "ABC Distributing" and "ABCmouse.com" share "ABC". The space in the first gives
        ' abc-distributing; the second has no space and gives abcmouse-com.
        If ListBox1.Text = "ABC Distributing" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=17:abc-distributing")
            Me.Hide()
        End If

        ' "Advance Auto Parts", "Auto Parts Warehouse" and "AutoAnything" all contain "Auto". Each
        ' is a separate full-text test, so an item that merely contains that word matches none of
        ' them.
        If ListBox1.Text = "Advance Auto Parts" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=20:advance-auto-parts")
            Me.Hide()
        End If

        ' Three words give two hyphens: "Auto Parts Warehouse" gives auto-parts-warehouse.
        If ListBox1.Text = "Auto Parts Warehouse" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=23:auto-parts-warehouse")
            Me.Hide()
        End If

        If ListBox1.Text = "Baby Earth" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=25:baby-earth")
            Me.Hide()
        End If

        If ListBox1.Text = "Bare Necessities" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=27:bare-necessities")
            Me.Hide()
        End If

        ' The spaced-ampersand pattern again: "Barnes & Noble" gives barnes-noble.
        If ListBox1.Text = "Barnes & Noble" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=28:barnes-noble")
            Me.Hide()
        End If

        ' A camel-cased name keeps its capitals only in the test text. The slug is basspro-com,
        ' with the dot as the only source of a hyphen.
        If ListBox1.Text = "BassPro.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=29:basspro-com")
            Me.Hide()
        End If

        If ListBox1.Text = "BeallsFlorida.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=30:beallsflorida-com")
            Me.Hide()
        End If

        ' Two spaces and a spaced "&": "Bed Bath & Beyond" gives bed-bath-beyond, three slug
        ' words.
        If ListBox1.Text = "Bed Bath & Beyond" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=31:bed-bath-beyond")
            Me.Hide()
        End If

        ' "BedHead Pajamas" gives bedhead-pajamas. The space becomes a hyphen, but the capital H
        ' inside the first word does not.
        If ListBox1.Text = "BedHead Pajamas" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=32:bedhead-pajamas")
            Me.Hide()
        End If

        If ListBox1.Text = "Bird.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=36:bird-com")
            Me.Hide()
        End If

        ' "BookCloseouts.com" and "BookIt.com" share "Book" and ".com". The letters in between
        ' make the full strings differ, so each reaches only its own link.
        If ListBox1.Text = "BookCloseouts.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=38:bookcloseouts-com")
            Me.Hide()
        End If

        ' The capital S in "BrookStone" must stay in the test text to match, yet the slug
        ' brookstone keeps no trace of it.
        If ListBox1.Text = "BrookStone" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=40:brookstone")
            Me.Hide()
        End If

        If ListBox1.Text = "BuyCostumes.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=41:buycostumes-com")
            Me.Hide()
        End If

        ' "CheapCaribbean.com" and "Cheap Cycle Parts" share "Cheap", with a space after it only
        ' in the second. The first gives cheapcaribbean-com and the second gives
        ' cheap-cycle-parts.
        If ListBox1.Text = "CheapCaribbean.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=49:cheapcaribbean-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Cheap Cycle Parts" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=50:cheap-cycle-parts")
            Me.Hide()
        End If

        ' Capitalised short words such as "In" and "The" are lowercased in the slug like any other
        ' word: checks-in-the-mail.
        If ListBox1.Text = "Checks In The Mail" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=52:checks-in-the-mail")
            Me.Hide()
        End If

        If ListBox1.Text = "Cherry Moon Farms" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=53:cherry-moon-farms")
            Me.Hide()
        End If

        ' Matched exactly as spelled in the list, and the slug choivehotels follows that spelling.
        If ListBox1.Text = "ChoiveHotels" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=56:choivehotels")
            Me.Hide()
        End If

        ' An all-capital word lowercases in the slug: "Coach USA" gives coach-usa.
        If ListBox1.Text = "Coach USA" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=57:coach-usa")
            Me.Hide()
        End If

        ' This is unrelated to "Coffee's Of Hawaii" despite the shared "Coffee". There is no space
        ' and no apostrophe here, so the slug is the single word coffeeforless.
        If ListBox1.Text = "CoffeeForLess" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=58:coffeeforless")
            Me.Hide()
        End If

        If ListBox1.Text = "Corel.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=61:corel-com")
            Me.Hide()
        End If

        ' The spaced "&" leaves exactly one hyphen between "inns" and "suites":
        ' country-inns-suites.
        If ListBox1.Text = "Country Inns & Suites" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=62:country-inns-suites")
            Me.Hide()
        End If

        If ListBox1.Text = "CruiseDirect" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=65:cruisedirect")
            Me.Hide()
        End If

        ' "=" is neither a prefix test nor a substring test. A short literal such as "Dell",
        ' "Gap", "FTD" or "Lego" matches only an item whose whole text is exactly that word.
        If ListBox1.Text = "Dell" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=67:dell")
            Me.Hide()
        End If

        ' Four words give three hyphens: dick-blick-art-materials.
        If ListBox1.Text = "Dick Blick Art Materials" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=72:dick-blick-art-materials")
            Me.Hide()
        End If

        If ListBox1.Text = "Dillards" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=73:dillards")
            Me.Hide()
        End If

        ' The test needs the lowercase "tv" exactly as written. Under binary comparison, "DirecTV"
        ' would not equal "Directv".
        If ListBox1.Text = "Directv" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=74:directv")
            Me.Hide()
        End If

        ' The item text contains the ® character and the parenthesised term. This literal must
        ' carry the same ® for the test to succeed. The slug drops both the symbol and the
        ' parentheses: discover-it-14-months.
        If ListBox1.Text = "Discover it® (14 Months)" Then
            ' The ® is a non-ASCII character held in this source file. If the file were saved in
            ' an encoding that cannot represent it, the If literal would change and stop equalling
            ' the list item. The link itself is plain ASCII and would be unaffected.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=76:discover-it-14-months")
            Me.Hide()
        End If

        If ListBox1.Text = "Dog.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=78:dog-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Dollar General" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=79:dollar-general")
            Me.Hide()
        End If

        If ListBox1.Text = "Emedco" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=82:emedco")
            Me.Hide()
        End If

        If ListBox1.Text = "Expedia" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=83:expedia")
            Me.Hide()
        End If

        If ListBox1.Text = "Fabric.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=84:fabric-com")
            Me.Hide()
        End If

        ' Several names end in "Hotels & Resorts", and each such test holds its own full name. All
        ' of their slugs end in hotels-resorts; for this one the slug is fairmont-hotels-resorts.
        If ListBox1.Text = "Fairmont Hotels & Resorts" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=85:fairmont-hotels-resorts")
            Me.Hide()
        End If

        ' "FamilyChristian.com" gives familychristian-com: the mid-word capital C adds nothing,
        ' and the dot adds one hyphen.
        If ListBox1.Text = "FamilyChristian.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=86:familychristian-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Ferret.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=88:ferret-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Flight Network" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=90:flight-network")
            Me.Hide()
        End If

        If ListBox1.Text = "Florsheim Shoes" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=91:florsheim-shoes")
            Me.Hide()
        End If

        ' Three internal capitals add no hyphens and the dot adds one: "ForTeachersOnly.com" gives
        ' forteachersonly-com.
        If ListBox1.Text = "ForTeachersOnly.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=93:forteachersonly-com")
            Me.Hide()
        End If

        If ListBox1.Text = "FranklinCovey" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=95:franklincovey")
            Me.Hide()
        End If

        ' An all-capital name lowercases as a whole: "FTD" gives ftd.
        If ListBox1.Text = "FTD" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=96:ftd")
            Me.Hide()
        End If

        If ListBox1.Text = "Funjet Vacations" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=97:funjet-vacations")
            Me.Hide()
        End If

        If ListBox1.Text = "Gap" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=99:gap")
            Me.Hide()
        End If

        ' The apostrophe and the two spaces each become one hyphen: "Gardener's Supply Company"
        ' gives gardener-s-supply-company.
        If ListBox1.Text = "Gardener's Supply Company" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=100:gardener-s-supply-company")
            Me.Hide()
        End If

        If ListBox1.Text = "Ghirardelli Chocolate" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=101:ghirardelli-chocolate")
            Me.Hide()
        End If

        If ListBox1.Text = "Global Equipment Company" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=102:global-equipment-company")
            Me.Hide()
        End If

        ' "Go Daddy", with a space, gives go-daddy. "GoToMeeting", written without spaces, gives
        ' the single word gotomeeting.
        If ListBox1.Text = "Go Daddy" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=103:go-daddy")
            Me.Hide()
        End If

        If ListBox1.Text = "GoToMeeting" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=105:gotomeeting")
            Me.Hide()
        End If

        If ListBox1.Text = "Guitar Center" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=106:guitar-center")
            Me.Hide()
        End If

        ' The spaced-ampersand pattern: "Harry & David" gives harry-david.
        If ListBox1.Text = "Harry & David" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=109:harry-david")
            Me.Hide()
        End If

        ' "Holiday Inn Express" and "Holiday Inn Hotels & Resorts" share their first words. Each
        ' is reached only through its own full text.
        If ListBox1.Text = "Holiday Inn Express" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=112:holiday-inn-express")
            Me.Hide()
        End If

        ' Three spaces and a spaced "&" leave three hyphens: holiday-inn-hotels-resorts.
        If ListBox1.Text = "Holiday Inn Hotels & Resorts" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=113:holiday-inn-hotels-resorts")
            Me.Hide()
        End If

        ' "Home Depot" and "Office Depot" end alike but keep separate links, each reached only by
        ' its own full text.
        If ListBox1.Text = "Home Depot" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=114:home-depot")
            Me.Hide()
        End If

        If ListBox1.Text = "Hooked On Phonics" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=115:hooked-on-phonics")
            Me.Hide()
        End If

        ' "Hotel Indigo" and "Hotels.com" part ways right after "Hotel": a space follows in one
        ' and "s." in the other. Their slugs are hotel-indigo and hotels-com.
        If ListBox1.Text = "Hotel Indigo" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=117:hotel-indigo")
            Me.Hide()
        End If

        If ListBox1.Text = "Hotels.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=118:hotels-com")
            Me.Hide()
        End If

        ' When "&" sits between letters it turns into a hyphen in the slug: "H&R Block At Home"
        ' gives h-r-block-at-home.
        If ListBox1.Text = "H&R Block At Home" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=120:h-r-block-at-home")
            Me.Hide()
        End If

        ' "IHG (InterContinental Hotels Group)" and "InterContinental Hotels & Resorts" are
        ' separate items with separate ids. The parentheses vanish from the slug.
        If ListBox1.Text = "IHG (InterContinental Hotels Group)" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=121:ihg-intercontinental-hotels-group")
            Me.Hide()
        End If

        ' This branch and the IHG branch above have separate ids and slugs. A double-click sends
        ' only the one whose full text matches.
        If ListBox1.Text = "InterContinental Hotels & Resorts" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=122:intercontinental-hotels-resorts")
            Me.Hide()
        End If

        ' The item text starts with a capital "I" followed by a capital "T". It is written the
        ' same way here so the text compares equal.
        If ListBox1.Text = "ITunes" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=124:itunes")
            Me.Hide()
        End If

        ' Both ampersands become single hyphens: "J&R Computer & Music World" gives
        ' j-r-computer-music-world.
        If ListBox1.Text = "J&R Computer & Music World" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=125:j-r-computer-music-world")
            Me.Hide()
        End If

        ' Two words, one hyphen: "Jake Wilson" gives jake-wilson.
        If ListBox1.Text = "Jake Wilson" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=126:jake-wilson")
            Me.Hide()
        End If

        ' "JCPenny" and "JCWhitney.com" both begin with "JC". The first gives jcpenny and the
        ' second gives jcwhitney-com.
        If ListBox1.Text = "JCPenny" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=127:jcpenny")
            Me.Hide()
        End If

        If ListBox1.Text = "JCWhitney.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=128:jcwhitney-com")
            Me.Hide()
        End If

        ' The mid-word capital B adds nothing: "JetBlue Airways" gives jetblue-airways.
        If ListBox1.Text = "JetBlue Airways" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=130:jetblue-airways")
            Me.Hide()
        End If

        ' "JoAnn.com" gives joann-com; only the dot becomes a hyphen.
        If ListBox1.Text = "JoAnn.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=131:joann-com")
            Me.Hide()
        End If

        ' "KaTom" needs its capital T in order to match the list, while the slug katom drops it.
        If ListBox1.Text = "KaTom" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=133:katom")
            Me.Hide()
        End If

        If ListBox1.Text = "Kmart.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=134:kmart-com")
            Me.Hide()
        End If

        ' A trailing apostrophe leaves nothing in the slug, so "Lands' End" gives lands-end.
        ' Compare this with "Lowe's", which gives lowe-s.
        If ListBox1.Text = "Lands' End" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=136:lands-end")
            Me.Hide()
        End If

        ' A hyphen already in the name stays as a single hyphen: "Learning A-Z" gives
        ' learning-a-z.
        If ListBox1.Text = "Learning A-Z" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=137:learning-a-z")
            Me.Hide()
        End If

        If ListBox1.Text = "Lillian Vernon" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=139:lillian-vernon")
            Me.Hide()
        End If

        ' "Little Giant Ladders" gives little-giant-ladders, a link separate from the earlier
        ' "Little Tikes".
        If ListBox1.Text = "Little Giant Ladders" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=140:little-giant-ladders")
            Me.Hide()
        End If

        ' An apostrophe before a letter becomes a hyphen: "Lowe's" gives lowe-s.
        If ListBox1.Text = "Lowe's" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=143:lowe-s")
            Me.Hide()
        End If

        If ListBox1.Text = "MacMall" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=147:macmall")
            Me.Hide()
        End If

        ' "Macys.com" has no apostrophe in either the test text or the slug, which is macys-com.
        If ListBox1.Text = "Macys.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=148:macys-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Magic Cabin" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=150:magic-cabin")
            Me.Hide()
        End If

        ' The branches are not in list order. "Megamotormadness" is tested before "Maijer", which
        ' is harmless because the tests are independent.
        If ListBox1.Text = "Megamotormadness" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=152:megamotormadness")
            Me.Hide()
        End If

        If ListBox1.Text = "Maijer" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=153:maijer")
            Me.Hide()
        End If

        ' The spaced-ampersand pattern: "Mikasa & Company" gives mikasa-company.
        If ListBox1.Text = "Mikasa & Company" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=154:mikasa-company")
            Me.Hide()
        End If

        If ListBox1.Text = "Mission Restaurant Supply" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=155:mission-restaurant-supply")
            Me.Hide()
        End If

        If ListBox1.Text = "Motorcycle Superstore" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=157:motorcycle-superstore")
            Me.Hide()
        End If

        ' The capital F in the middle adds nothing, and the dot adds a hyphen: "MrsFields.com"
        ' gives mrsfields-com.
        If ListBox1.Text = "MrsFields.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=158:mrsfields-com")
            Me.Hide()
        End If

        ' "Music123" and "MusicNotes.com" share "Music". Trailing digits stay in the slug with no
        ' hyphen before them, giving music123.
        If ListBox1.Text = "Music123" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=159:music123")
            Me.Hide()
        End If

        If ListBox1.Text = "MusicNotes.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=160:musicnotes-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Newegg" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=164:newegg")
            Me.Hide()
        End If

        ' "NorthernTool.com" gives northerntool-com.
        If ListBox1.Text = "NorthernTool.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=166:northerntool-com")
            Me.Hide()
        End If

        ' Parenthesised words are kept in the slug without the brackets:
        ' norton-antivirus-symantec.
        If ListBox1.Text = "Norton Antivirus (Symantec)" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=167:norton-antivirus-symantec")
            Me.Hide()
        End If

        ' "Old Navy" gives old-navy.
        If ListBox1.Text = "Old Navy" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=170:old-navy")
            Me.Hide()
        End If

        If ListBox1.Text = "OmahaSteaks.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=171:omahasteaks-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Oriental Trading Company" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=172:oriental-trading-company")
            Me.Hide()
        End If

        ' "Otel.com" is its own branch and neither matches nor is matched by "Hotels.com"; the two
        ' strings already differ at the first character.
        If ListBox1.Text = "Otel.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=174:otel-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Overstock.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=175:overstock-com")
            Me.Hide()
        End If

        ' "Parts Train" gives parts-train.
        If ListBox1.Text = "Parts Train" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=177:parts-train")
            Me.Hide()
        End If

        If ListBox1.Text = "Payless" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=178:payless")
            Me.Hide()
        End If

        ' Shares its first word with "Personal Creations" and is distinguished only by the full
        ' text.
        If ListBox1.Text = "Personal Concepts" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=180:personal-concepts")
            Me.Hide()
        End If

        ' "Petco" and "Petfood.com" share a prefix. Whole-string equality keeps a double-click on
        ' one from opening the other.
        If ListBox1.Text = "Petco" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=181:petco")
            Me.Hide()
        End If

        If ListBox1.Text = "Petfood.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=182:petfood-com")
            Me.Hide()
        End If

        ' The spaced-ampersand pattern: "Plow & Hearth" gives plow-hearth.
        If ListBox1.Text = "Plow & Hearth" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=183:plow-hearth")
            Me.Hide()
        End If

        If ListBox1.Text = "Priceline" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=185:priceline")
            Me.Hide()
        End If

        ' The longest name in the list. Every character up to the closing parenthesis must match
        ' the list item.
        If ListBox1.Text = "Rakuten.com Shopping (formerly Buy.com)" Then
            ' Worked example with two dots and brackets: "Rakuten.com Shopping (formerly Buy.com)"
            ' gives rakuten-com-shopping-formerly-buy-com. Each dot and each space becomes a
            ' hyphen and the brackets vanish, so five hyphens join six pieces.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=188:rakuten-com-shopping-formerly-buy-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Reading Eggs" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=189:reading-eggs")
            Me.Hide()
        End If

        ' Compared as spelled in the list; the slug resteraunt-com follows that spelling.
        If ListBox1.Text = "Resteraunt.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=190:resteraunt-com")
            Me.Hide()
        End If

        ' "Rockler Woodworking & Hardware" gives rockler-woodworking-hardware, with the spaced "&"
        ' leaving a single hyphen.
        If ListBox1.Text = "Rockler Woodworking & Hardware" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=192:rockler-woodworking-hardware")
            Me.Hide()
        End If

        ' Compared as spelled in the list; the slug safteyglassesusa-com follows that spelling.
        If ListBox1.Text = "SafteyGlassesUSA.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=195:safteyglassesusa-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Salt Life" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=196:salt-life")
            Me.Hide()
        End If

        ' "ShutterFly.com" gives shutterfly-com; the capital F is lowercased and adds no hyphen.
        If ListBox1.Text = "ShutterFly.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=205:shutterfly-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Sirius Satellite Radio" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=208:sirius-satellite-radio")
            Me.Hide()
        End If

        ' "Sky Mall" is written with a space, so its slug is sky-mall. This test would not match
        ' an item written "SkyMall".
        If ListBox1.Text = "Sky Mall" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=209:sky-mall")
            Me.Hide()
        End If

        ' Three words give two hyphens: southwest-airlines-vacations.
        If ListBox1.Text = "Southwest Airlines Vacations" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=211:southwest-airlines-vacations")
            Me.Hide()
        End If

        If ListBox1.Text = "Sports Authority" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=212:sports-authority")
            Me.Hide()
        End If

        ' "Stamps.com", "Staples.com" and "Staples Copy & Print" start alike. Only exact full-text
        ' equality separates them.
        If ListBox1.Text = "Stamps.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=213:stamps-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Staples.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=214:staples-com")
            Me.Hide()
        End If

        ' The spaced "&" drops out of the slug: staples-copy-print.
        If ListBox1.Text = "Staples Copy & Print" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=215:staples-copy-print")
            Me.Hide()
        End If

        If ListBox1.Text = "Starbucks" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=216:starbucks")
            Me.Hide()
        End If

        ' "Staybridge Suites" and "Candlewood Suites" end alike, but their full texts differ, so
        ' each reaches only its own link.
        If ListBox1.Text = "Staybridge Suites" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=218:staybridge-suites")
            Me.Hide()
        End If

        If ListBox1.Text = "Stock Yards" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=219:stock-yards")
            Me.Hide()
        End If

        ' "Stride Rite" gives stride-rite.
        If ListBox1.Text = "Stride Rite" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=220:stride-rite")
            Me.Hide()
        End If

        If ListBox1.Text = "Successaries.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=222:successaries-com")
            Me.Hide()
        End If

        ' "Swiss Army Products" gives swiss-army-products.
        If ListBox1.Text = "Swiss Army Products" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=224:swiss-army-products")
            Me.Hide()
        End If

        If ListBox1.Text = "Tabasco.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=225:tabasco-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Target" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=227:target")
            Me.Hide()
        End If

        If ListBox1.Text = "Textbooks.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=229:textbooks-com")
            Me.Hide()
        End If

        ' Wherever a name beginning with "The" sits in the list, the slug keeps that word:
        ' the-scholastic-store-online.
        If ListBox1.Text = "The Scholastic Store Online" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=230:the-scholastic-store-online")
            Me.Hide()
        End If

        If ListBox1.Text = "ThinkGeek.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=231:thinkgeek-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Thompson Cigar" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=232:thompson-cigar")
            Me.Hide()
        End If

        ' "TicketNetwork.com" gives ticketnetwork-com.
        If ListBox1.Text = "TicketNetwork.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=233:ticketnetwork-com")
            Me.Hide()
        End If

        If ListBox1.Text = "TigerDirect" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=234:tigerdirect")
            Me.Hide()
        End If

        ' "Tractor Supply Company" gives tractor-supply-company, which, like "Global Equipment
        ' Company", keeps "company" as its last slug word.
        If ListBox1.Text = "Tractor Supply Company" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=237:tractor-supply-company")
            Me.Hide()
        End If

        If ListBox1.Text = "Travelocity" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=238:travelocity")
            Me.Hide()
        End If

        ' "TurboTax" gives turbotax as a single word.
        If ListBox1.Text = "TurboTax" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=239:turbotax")
            Me.Hide()
        End If

        ' "Under Armour" gives under-armour.
        If ListBox1.Text = "Under Armour" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=240:under-armour")
            Me.Hide()
        End If

        If ListBox1.Text = "Vayama" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=241:vayama")
            Me.Hide()
        End If

        If ListBox1.Text = "Vistaprint" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=242:vistaprint")
            Me.Hide()
        End If

        ' "Walgreens" and "Walmart" share "Wal"; each is a separate full-text test with its own
        ' link.
        If ListBox1.Text = "Walgreens" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=243:walgreens")
            Me.Hide()
        End If

        If ListBox1.Text = "Walmart" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=244:walmart")
            Me.Hide()
        End If

        ' "Water.com" gives water-com, and "Wine.com" further down follows the same dot rule.
        If ListBox1.Text = "Water.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=245:water-com")
            Me.Hide()
        End If

        ' "Westin Hotels & Resorts" gives westin-hotels-resorts.
        If ListBox1.Text = "Westin Hotels & Resorts" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=246:westin-hotels-resorts")
            Me.Hide()
        End If

        ' The item is written entirely in capitals in the list, and this literal keeps the same
        ' case. The slug is still lower case: ipower-web-hosting.
        If ListBox1.Text = "IPOWER WEB HOSTING" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=250:ipower-web-hosting")
            Me.Hide()
        End If

        ' "1800-pools.com" and "1-800-petmeds" are separate items. The dot in ".com" becomes a
        ' hyphen in the slug: 1800-pools-com.
        If ListBox1.Text = "1800-pools.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=15:1800-pools-com")
            Me.Hide()
        End If

        ' There is no hyphen between "ABC" and "mouse" because the name has no space there:
        ' abcmouse-com.
        If ListBox1.Text = "ABCmouse.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=18:abcmouse-com")
            Me.Hide()
        End If

        ' The all-capital first word lowercases like the rest: ace-hardware.
        If ListBox1.Text = "ACE Hardware" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=19:ace-hardware")
            Me.Hide()
        End If

        ' One camel-cased word gives autoanything.
        If ListBox1.Text = "AutoAnything" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=22:autoanything")
            Me.Hide()
        End If

        If ListBox1.Text = "Avenue.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=24:avenue-com")
            Me.Hide()
        End If

        ' "Best Buy" and "Best Western" differ only in the second word and resolve to different
        ' ids.
        If ListBox1.Text = "Best Buy" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=33:best-buy")
            Me.Hide()
        End If

        If ListBox1.Text = "Best Western" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=34:best-western")
            Me.Hide()
        End If

        ' "BiggerBooks.com" gives biggerbooks-com.
        If ListBox1.Text = "BiggerBooks.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=35:biggerbooks-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Blooms Today" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=37:blooms-today")
            Me.Hide()
        End If

        ' "CampingWorld" has no space, so the slug is the single word campingworld.
        If ListBox1.Text = "CampingWorld" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=42:campingworld")
            Me.Hide()
        End If

        If ListBox1.Text = "Candlewood Suites" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=43:candlewood-suites")
            Me.Hide()
        End If

        ' "Carbonite Online Backup" gives carbonite-online-backup.
        If ListBox1.Text = "Carbonite Online Backup" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=44:carbonite-online-backup")
            Me.Hide()
        End If

        If ListBox1.Text = "Carrot Ink" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=45:carrot-ink")
            Me.Hide()
        End If

        ' "Carter's" gives carter-s, by the same apostrophe rule as "Lowe's".
        If ListBox1.Text = "Carter's" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=46:carter-s")
            Me.Hide()
        End If

        If ListBox1.Text = "Celebrate Express" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=47:celebrate-express")
            Me.Hide()
        End If

        ' The space and the dot each become a hyphen: "Champion Catalog.com" gives
        ' champion-catalog-com.
        If ListBox1.Text = "Champion Catalog.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=48:champion-catalog-com")
            Me.Hide()
        End If

        ' A one-word name lowercased: "Chegg" gives chegg.
        If ListBox1.Text = "Chegg" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=51:chegg")
            Me.Hide()
        End If

        ' The list sorts this under "T" because of the leading "The". That matches where "The
        ' Popcorn Factory" appears.
        If ListBox1.Text = "The Childrens Place" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=55:the-childrens-place")
            Me.Hide()
        End If

        ' Four name words give four slug words, with no trace of the "&":
        ' crowne-plaza-hotels-resorts.
        If ListBox1.Text = "Crowne Plaza Hotels & Resorts" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=64:crowne-plaza-hotels-resorts")
            Me.Hide()
        End If

        If ListBox1.Text = "Delias" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=66:delias")
            Me.Hide()
        End If

        ' "Dennis Kirk" gives dennis-kirk.
        If ListBox1.Text = "Dennis Kirk" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=68:dennis-kirk")
            Me.Hide()
        End If

        ' "Destination Maternity" and "Motherhood Maternity" end alike. Whole-string equality
        ' keeps their links separate.
        If ListBox1.Text = "Destination Maternity" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=69:destination-maternity")
            Me.Hide()
        End If

        ' The bracketed words stay in the slug without the brackets:
        ' dhr-discount-hotel-reservations.
        If ListBox1.Text = "DHR (Discount Hotel Reservations)" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=70:dhr-discount-hotel-reservations")
            Me.Hide()
        End If

        If ListBox1.Text = "Diapers.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=71:diapers-com")
            Me.Hide()
        End If

        ' "Discount School Supplies" and "Discover it® (14 Months)" share "Disc"; their tests are
        ' unrelated.
        If ListBox1.Text = "Discount School Supplies" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=75:discount-school-supplies")
            Me.Hide()
        End If

        If ListBox1.Text = "Dutch Gardens" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=81:dutch-gardens")
            Me.Hide()
        End If

        ' "Fish.com" gives fish-com.
        If ListBox1.Text = "Fish.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=89:fish-com")
            Me.Hide()
        End If

        If ListBox1.Text = "Fossil" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=94:fossil")
            Me.Hide()
        End If

        If ListBox1.Text = "Golfsmith" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=104:golfsmith")
            Me.Hide()
        End If

        If ListBox1.Text = "Hanes" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=108:hanes")
            Me.Hide()
        End If

        ' "Hobby Tron", written with a space, gives hobby-tron.
        If ListBox1.Text = "Hobby Tron" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=110:hobby-tron")
            Me.Hide()
        End If

        ' "Intuit Websites" gives intuit-websites.
        If ListBox1.Text = "Intuit Websites" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=123:intuit-websites")
            Me.Hide()
        End If

        If ListBox1.Text = "Justice" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=132:justice")
            Me.Hide()
        End If

        ' "Lego" matches only an item whose whole text is "Lego", and gives lego.
        If ListBox1.Text = "Lego" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=138:lego")
            Me.Hide()
        End If

        ' The spaced-ampersand pattern: "Lord & Taylor" gives lord-taylor.
        If ListBox1.Text = "Lord & Taylor" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=142:lord-taylor")
            Me.Hide()
        End If

        If ListBox1.Text = "Lumber Liquidators" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=146:lumber-liquidators")
            Me.Hide()
        End If

        ' "Maurices" gives maurices.
        If ListBox1.Text = "Maurices" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=151:maurices")
            Me.Hide()
        End If

        ' Compared as spelled in the list, and the slug mucician-s-friend follows that spelling.
        If ListBox1.Text = "Mucician's Friend" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=161:mucician-s-friend")
            Me.Hide()
        End If

        ' The "&" and the apostrophe both turn into hyphens: "My M&M's" gives my-m-m-s.
        If ListBox1.Text = "My M&M's" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=162:my-m-m-s")
            Me.Hide()
        End If

        ' "Nordstrom" gives nordstrom.
        If ListBox1.Text = "Nordstrom" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=165:nordstrom")
            Me.Hide()
        End If

        ' "OshKosh B'gosh" gives oshkosh-b-gosh. The apostrophe inside the word becomes a hyphen,
        ' but the capital K inside the word does not.
        If ListBox1.Text = "OshKosh B'gosh" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=173:oshkosh-b-gosh")
            Me.Hide()
        End If

        ' Compared as spelled in the list; the slug raddison-hotels follows that spelling.
        If ListBox1.Text = "Raddison Hotels" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=187:raddison-hotels")
            Me.Hide()
        End If

        ' "Rhyme University" gives rhyme-university.
        If ListBox1.Text = "Rhyme University" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=191:rhyme-university")
            Me.Hide()
        End If

        ' A run of capitals inside a camel-cased name folds into the same slug word:
        ' "RockyMountainATVMC" gives rockymountainatvmc.
        If ListBox1.Text = "RockyMountainATVMC" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=193:rockymountainatvmc")
            Me.Hide()
        End If

        ' This text ends in a tab character because the matching item in ListBox1 was added as
        ' "Rossetta Stone" & ChrW(9). The test only succeeds while both keep that trailing tab.
        ' Trimming either side, or retyping the item in the list editor, makes this store do
        ' nothing on double-click.
        If ListBox1.Text = "Rossetta Stone" & vbTab Then
            ' The slug rossetta-stone carries no tab. The tab exists only in the compared text, so
            ' it matters for matching and not for the link.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=194:rossetta-stone")
            Me.Hide()
        End If

        ' Separate from "Sam Ash". Its apostrophe becomes a hyphen in the slug: sam-s-club.
        If ListBox1.Text = "Sam's Club" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=198:sam-s-club")
            Me.Hide()
        End If

        ' The spaced-ampersand pattern: "Scrubs & Beyond" gives scrubs-beyond.
        If ListBox1.Text = "Scrubs & Beyond" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=200:scrubs-beyond")
            Me.Hide()
        End If

        If ListBox1.Text = "Sears" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=201:sears")
            Me.Hide()
        End If

        ' "SeaWorld Parks" gives seaworld-parks; the capital W adds no hyphen.
        If ListBox1.Text = "SeaWorld Parks" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=202:seaworld-parks")
            Me.Hide()
        End If

        ' "Seton" and "Sears" are short one-word tests, and neither can match the other.
        If ListBox1.Text = "Seton" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=203:seton")
            Me.Hide()
        End If

        If ListBox1.Text = "Simply Youth Ministry" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=207:simply-youth-ministry")
            Me.Hide()
        End If

        ' "State Line Tack" gives state-line-tack.
        If ListBox1.Text = "State Line Tack" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=217:state-line-tack")
            Me.Hide()
        End If

        ' The all-capital first word lowercases: "TACA Airlines" gives taca-airlines.
        If ListBox1.Text = "TACA Airlines" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=226:taca-airlines")
            Me.Hide()
        End If

        If ListBox1.Text = "Teavana" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=228:teavana")
            Me.Hide()
        End If

        ' "Tire Rack" gives tire-rack.
        If ListBox1.Text = "Tire Rack" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=235:tire-rack")
            Me.Hide()
        End If

        ' "TJ Formal" gives tj-formal.
        If ListBox1.Text = "TJ Formal" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=236:tj-formal")
            Me.Hide()
        End If

        ' "Wine.com" gives wine-com.
        If ListBox1.Text = "Wine.com" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=248:wine-com")
            Me.Hide()
        End If

        ' Placed late among the tests although it sorts under "J" in the list. Test order has no
        ' effect because every test runs.
        If ListBox1.Text = "Jelly Belly" Then
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=129:jelly-belly")
            Me.Hide()
        End If

        ' Compared as spelled in the list. The spaced "&" drops out of the slug:
        ' amazon-books-compters.
        If ListBox1.Text = "Amazon Books & Compters" Then
            ' This is the final test, and after it the handler ends with nothing else to run. A
            ' double-click whose text matched none of the branches therefore shows no message,
            ' opens no default link and changes neither window.
            frmMain.WebBrowser1.Navigate("http://www.shoplinks.example/index.php/component/weblinks/?task=weblink.go&catid=78:team-national-sponsers&id=251:amazon-books-compters")
            Me.Hide()
        End If
    End Sub

    ''' <summary>
    ''' A single click only changes the selection. Navigation happens solely in the double-click
    ''' handler.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub
End Class
