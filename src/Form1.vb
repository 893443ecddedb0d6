''' <summary>
''' Shows a fixed Turkish paragraph about one historical Turkic state in TextBox1 for each of
''' sixteen buttons. Every click handler overwrites TextBox1.Text with its own string literal, so
''' the box only ever holds the text of the last button pressed. The handlers share no state apart
''' from that text box and can run in any order. They are wired through Handles clauses rather than
''' at run time, and the Load handler adds no setup.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' The Handles clause is the only link between the designer's Button1 and this method, so
    ''' renaming the control means updating the clause too, or the click stops reaching this code.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Assignment replaces rather than appends, so any earlier text in TextBox1 is discarded.
        ' The leading and trailing spaces in the literal become part of the Text value.
        TextBox1.Text = " Büyük Hun Devleti Orta Asya'da kurulan ilk Türk devletidir. MÖ 220'den MS 216'ya kadar hüküm sürmüştür. Bilinen ilk hükümdarı Teoman'dır. Mete Han döneminde devletin sınırları Japon Denizi'nden Hazar Denizi'ne kadar geniş bir bölgeyi kapsamıştır. "
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The handlers are independent. Clicking Button1 and then Button2 leaves only this string
        ' shown, and clicking them in the other order leaves Button1's string.
        TextBox1.Text = " MÖ 53'de, Büyük Hun İmparatorluğu'nun ikiye bölünmesiyle, Batı Türkistan'da Cici Han tarafından kurulan Türk devletidir. Yaşadığı dönem boyunca en büyük bölgesel güç olmuştur. "
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TextBox1.Text = " Avrupa Hunları MS 434'de Atilla'nın başa geçmesiyle büyük bir devlet haline geldiler. Hakim olduğu yıllarda, Avrupa kıtasında en büyük güç olmuştur "
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TextBox1.Text = " 5. yüzyılın ortalarında, Amuderya nehrinin çevresinde kurulmuş ve gelişme göstermiş bir Türk devletidir. Horasan, Afganistan ve İran topraklarına kadar yayılmıştır. Kısa bir dönem hüküm sürmesine rağmen, hakimiyeti boyunca Asya'da büyük bir güç olmuştur. "
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TextBox1.Text = " Göktürk Devleti, Türk tarihinde Türk adı ile kurulan ilk devlettir. Devletin kurucusu ve ilk hükümdarı olan Bumin Kağan, Orta Asya'daki bütün Türk boylarını egemenliği altında toplamıştır. Bumin Kağan ölünce yerine oğlu Murat Kağan hükümdar olmuştur. Bu dönemde İpek Yolu Türklerin denetimine girmiş ve Türkler Çin'e üstünlüklerini kabul ettirmişlerdir. "
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        ' This literal holds several sentences in one line. Any line breaks come only from how
        ' TextBox1 wraps, since the string has no newline characters.
        TextBox1.Text = " Büyük Hunların torunları olan Uygurlar, çok sayıda devlet kurmuşlardır. Uygur Hakanlığı bunlardan birisidir. 744-840 yılları arasında hüküm sürmüştür. Selenga, Orhun ve Tola ırmakları havzalarından Baykal Gölü'nün güneyindeki bozkırlara kadar uzanan geniş sahada yaşamışlardır. 100 yıla yakın bir süre içinde, Asya kıtasında, bölgesel güç olmuşlardır. "
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        TextBox1.Text = " Macaristan'da büyük bir devlet kuran Avarlar, zaman zaman İstanbul'u kuşatmışlardır. O dönemde Avrupa kıtasında bölgesel güç oluşturmuşlardır. İstanbul'u kuşatan ilk Türk boyu Avarlar olmuştur. "

    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        TextBox1.Text = " Kafkaslar'da kurulmuş olan Hazarlar, Hazar Denizi'ne de adını vermiştir. 7. yüzyıldan itibaren iyice güçlenen ve bütün Doğu Avrupa'yı eline geçiren Hazarlar, 3 yüzyıl hüküm sürmüşler ve yıkılana kadar bölgede çok büyük bir güç oluşturmuşlardır. "
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        TextBox1.Text = " 10. yüzyılın ortalarında Orta Asya'da kurulan ilk Müslüman Türk devletidir. Aynı zamanda ilk Müslüman Türk devleti olarak bölgesel hakimiyet kurdular. "
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        ' This text names another state instead of repeating its dates, so it is worded as a
        ' companion to a neighbouring entry. Editing one entry may leave this one reading oddly.
        TextBox1.Text = " Karahanlılarla aynı dönemde yaşamışlardır. İlk Müslüman Türk devletlerindendir. Sınırları Afganistan ve Hindistan'ı içine alır. Karahanlılar ile birlikte Asya kıtasında, bölgesel bir güç olmuşlardır. "
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        TextBox1.Text = " Ön Asya'da kurulan ilk ve en büyük Müslüman Türk devletlerinden biridir. 1040-1157 yılları arasında hüküm sürmüştür. Güneybatı Asya'nın tamamına yakın bir bölümüne hakim olan Büyük Selçuklu Devleti, bölgenin en büyük gücü olmuştur. "
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        ' Like Button10, this text is dated against the state named in Button11's text ("Büyük
        ' Selçuklu Devleti"), so those two entries should be kept consistent.
        TextBox1.Text = " Büyük Selçuklu Devleti ile aynı dönemde, 1097-1231 yılları arasında Aral Gölü'nün güneyinde yaşamışlardır. Orta Asya'da bölgesel hakim güç olmuşlardır. "
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        TextBox1.Text = " 1227-1502 yılları arasında, Karadeniz ile Hazar Denizi arasında yaşamış bir Türk devletidir. Yaklaşık üç asır Asya'da hakim güç olmuştur. "
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        TextBox1.Text = " 1494-1858 yılları arasında Hindistan'da hüküm sürmüştür. Hakim olduğu tarihlerde, Asya'da büyük bir güç oluşturmuştur. "
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        TextBox1.Text = " 1370-1507 yılları arasında, Ege kıyılarından Orta Asya'ya ve Hint Okyanusu'na kadar uzanan geniş topraklar üzerinde hüküm sürmüş büyük bir Türk devletidir. Hakim olduğu topraklardan en büyük bölgesel güç olduğu anlaşılır. "
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        ' This is the longest literal, and it is still a plain one-line assignment. Nothing limits
        ' or trims the length before it reaches TextBox1.
        TextBox1.Text = " 1299'da Söğüt civarında kurulmuş ve 1923 yılına kadar devam etmiş ve üç kıtada hakimiyet kurmuş bir cihan devletidir. Toprak bakımından en geniş sınırlara ulaştığı dönemde Anadolu, Kafkasya, Kırım, Güney Ukrayna, bugünkü Romanya, Yugoslavya, Bulgaristan, Yunanistan, Macaristan, Suriye, Ürdün, Lübnan, İsrail, Irak, Suudi Arabistan, Yemen, Mısır, Tunus, Libya ve Cezayir'i yönetmiştir "
    End Sub

    ''' <summary>
    ''' The Load handler is empty, so until the first click TextBox1 shows whatever the form
    ''' designer gave it.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
