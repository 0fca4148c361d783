''' <summary>
''' A help window whose four buttons act as tabs, each replacing the contents of text1 with a page
''' of French help text. The clicked button turns white and the other three turn light gray, so the
''' colour marks the page on screen. Load shows the same first page as Button1 and highlights the
''' same button, so a change to that page's text has to be made in both handlers. MenuItem1 hides
''' the window instead of closing it.
''' </summary>
Public Class Help


    ''' <summary>
    ''' Hide keeps the form instance alive, so showing it again returns to whichever page was last
    ''' selected.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Opens on the first page by repeating Button1_Click's colours and text, instead of calling
    ''' that handler.
    ''' </summary>
    Private Sub Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Change la couleur des buttons:
        Button1.BackColor = Color.White
        Button2.BackColor = Color.LightGray
        Button3.BackColor = Color.LightGray
        Button4.BackColor = Color.LightGray

        ' Each page sets Text first and then appends to it, so the previous page's text is
        ' discarded. The leading vbCrLf leaves a blank line above the text.
        text1.TextAlign = HorizontalAlignment.Center
        text1.Text = vbCrLf & "ALCOGRAPH calcule l'évolution du taux d'alcoolémie dans le sang suite à la consommation de boissons alcoolisée."
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Le model de calcul utilisé est basé sur des moyennes observées par les organismes de prévention routière. Chaque individu étant différant, les valeurs calculées sont données a titre indicatif et n'ont aucune valeur légale."
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Pour toutes questions ou remarques concernant ce freeware :"
        text1.Text = text1.Text & vbCrLf & "Email : contact@support.example"
    End Sub

    ''' <summary>
    ''' This handler rebuilds the same page that Help_Load shows. Nothing is cached between clicks,
    ''' so every click regenerates the text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'Change la couleur des buttons:
        Button1.BackColor = Color.White
        Button2.BackColor = Color.LightGray
        Button3.BackColor = Color.LightGray
        Button4.BackColor = Color.LightGray

        text1.TextAlign = HorizontalAlignment.Center
        text1.Text = vbCrLf & "ALCOGRAPH calcule l'évolution du taux d'alcoolémie dans le sang suite à la consommation de boissons alcoolisée."
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Le model de calcul utilisé est basé sur des moyennes observées par les organismes de prévention routière. Chaque individu étant différant, les valeurs calculées sont données a titre indicatif et n'ont aucune valeur légale."
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Pour toutes questions ou remarques concernant ce freeware:"
        text1.Text = text1.Text & vbCrLf & "Email : contact@support.example"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Change la couleur des buttons:
        Button1.BackColor = Color.LightGray
        Button2.BackColor = Color.White
        Button3.BackColor = Color.LightGray
        Button4.BackColor = Color.LightGray

        ' Prose pages are centred. Line breaks come only from the vbCrLf pairs, and text1 handles
        ' any other wrapping.
        text1.TextAlign = HorizontalAlignment.Center
        text1.Text = vbCrLf & "L'heure sélectionnée à la première ligne sert de base de calcule comme première consommation. Les consommations suivantes peuvent entrées dans n'importe quel ordre."
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Si aucune heure n'est spécifiée, en face d'une consommation, celle ci n'est pas prise en compte. (Y compris les repas)"
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Le graphique est affiché automatiquement une fois que tous les champs sont remplis y compris le sex et le poids."
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Change la couleur des buttons:
        Button1.BackColor = Color.LightGray
        Button2.BackColor = Color.LightGray
        Button3.BackColor = Color.White
        Button4.BackColor = Color.LightGray

        ' This page switches to left alignment because its columns are lined up with vbTab and
        ' padding spaces. Centring each line would push the continuation lines out of line with
        ' the entries above them.
        text1.TextAlign = HorizontalAlignment.Left
        text1.Text = vbCrLf & "EQUIVALENCES :"
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Bière 6%" & vbTab & "      = Alcopops, Cidre,"
        ' The tab plus nine spaces indents the continuation so it starts under the text after the
        ' "=" on the previous line.
        text1.Text = text1.Text & vbCrLf & vbTab & "         Cocktail léger."
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Vin 12%" & vbTab & "      = Champagne."
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Apéritifs 18%  = Cocktail corsé, Martini,"
        text1.Text = text1.Text & vbCrLf & vbTab & "         Porto, Sangria, Vins doux."
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Digestifs 45% = Whisky, Vodka, Cognac,"
        text1.Text = text1.Text & vbCrLf & vbTab & "         Liqueurs, Eau de vie."
        text1.Text = text1.Text & vbCrLf & vbCrLf & "Mentionner aussi les repas, ceux-ci accélères la métabolisation de l'alcool."
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Change la couleur des buttons:
        Button1.BackColor = Color.LightGray
        Button2.BackColor = Color.LightGray
        Button3.BackColor = Color.LightGray
        Button4.BackColor = Color.White

        ' This page is left-aligned like the equivalences page, since its "=" signs line up only
        ' if every line starts at the same column.
        text1.TextAlign = HorizontalAlignment.Left
        text1.Text = vbCrLf & "Volumes habituellement servis :"
        ' The two leading spaces pad the one-digit volumes (2cl, 4cl, 6cl) to the width of "12cl".
        ' Doubled quotes produce a literal quotation mark in the string.
        text1.Text = text1.Text & vbCrLf & vbCrLf & "  2cl = 1 digestif ""simple"""
        text1.Text = text1.Text & vbCrLf & "  4cl = 1 digestif ""double"""
        text1.Text = text1.Text & vbCrLf & "  6cl = 1 verre de vin blanc"
        text1.Text = text1.Text & vbCrLf & "12cl = 1 verre de vin rouge"
        text1.Text = text1.Text & vbCrLf & "25cl = 1 petite bière, 2 verres de vin"
        text1.Text = text1.Text & vbCrLf & "33cl = 1 bière moyenne, 3 verres de vin"
        text1.Text = text1.Text & vbCrLf & "50cl = 1 grande bière ou 2 petites"
        text1.Text = text1.Text & vbCrLf & "75cl = 3 petites bières, 1 bouteille de vin"
        text1.Text = text1.Text & vbCrLf & "99cl = 2 grandes bières ou 3 moyennes"
    End Sub
End Class
