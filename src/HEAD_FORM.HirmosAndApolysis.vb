' Selects the hymn text shown in GOHirmos and builds the dismissal text shown in GOApolysis. Both
' routines set a default and then overwrite it in stages. HIRMOS_INDEXING checks
' LiturgyCALTextBox, then CalendarIndex, then TriodionIndex; APOLYSIS_INDEXING checks the weekday
' of DatePicker, then CalendarIndex, then TriodionIndex. In each stage a later match wins over an
' earlier one. Neither routine computes the indexes, so CalendarIndex, TriodionIndex,
' LeaveTakingPresentation, DatePicker and the liturgy controls must already hold current values
' when these routines are called.
Option Explicit On
Option Strict On

Partial Public Class HEAD_FORM
    Inherits System.Windows.Forms.Form

#Region "HIRMOS"

    ''' <summary>
    ''' The only result is the value left in GOHirmos.Text, and each later assignment simply
    ''' replaces the earlier one. Precedence is therefore Triodion match over calendar match over
    ''' the Basil check over the default. Example: with "Basil" in LiturgyCALTextBox and
    ''' CalendarIndex 85, the Basil text is set and then replaced by the Annunciation text; if
    ''' TriodionIndex is also 70, the Palm Sunday text is what remains.
    ''' </summary>
    Private Sub HIRMOS_INDEXING()
        ' The default is assigned unconditionally first, so no text from a previous call survives
        ' when none of the later checks match.
        GOHirmos.Text = "The Usual Hirmos - (Tone 3)" & vbCrLf & "It is truly right to call you blessed, O Theotokos. You are ever-blessed and all-blameless, and the Mother of our God. Higher in honor than the Cherubim and more glorious beyond compare than the Seraphim, you gave birth to God the Word in virginity.  You are truly Theotokos, you do we exalt."
        ' String.Contains is an ordinal, case-sensitive substring test, so only the exact spelling
        ' "Basil" anywhere in the box selects this text. A calendar or Triodion match below still
        ' overrides it.
        If LiturgyCALTextBox.Text.Contains("Basil") Then GOHirmos.Text = "Hirmos of St. Basil Divine Liturgy - (Tone 8)" & vbCrLf & "In you, O Full of Grace, all creation rejoices, the orders of angels And human race as well.O Sanctified Temple, Spiritual Paradise, And Glory Of Virgins, From whom our God, who exists before all eternity, took flesh And became a little child. He has taken your womb As his throne, making it more spacious than the heavens. Therefore, O Full Of Grace, in you all creation rejoices. Glory to you!"
        Select Case CalendarIndex
            ' Each feast is split between two hirmoi in paired cases: 6, 8, 10, 12 and 13 take the
            ' first canon, and 7, 9, 11 and 14 the second. Select Case takes only the first
            ' matching Case, so a value placed in both lists would only ever reach the first one;
            ' when moving a day, remove it from the other list.
            Case 6, 8, 10, 12, 13
                GOHirmos.Text = "Hirmos of the Ninth Ode (First Canon) of Orthros of the Theophany - (Tone 2)" & vbCrLf & "O my soul, magnify the Higher in honor and glory than the heavenly powers! All tongues are at a loss to praise you properly, and every intelligence, even supernatural, is rapt in wonder when it comes to honour you, O Theotokos. But in your graciousness, accept our faith, knowing our holy longing. Intercessor of Christians, we extol you."
            Case 7, 9, 11, 14
                GOHirmos.Text = "Hirmos of the Ninth Ode (Second Canon) of Orthros of the Theophany - (Tone 2)" & vbCrLf & "Today, the Master bows his head beneath the hand of the Forerunner. O Spotless Bride, your childbearing surpasses all understanding. Having found salvation through you, O blessed Mother, we offer you a fitting hymn of thanksgiving, and we acclaim you as our benefactress."
            ' The upper bound is read from LeaveTakingPresentation each time the Select runs, so
            ' the range follows that value. If its DayOfYear is below 33, the range is empty and
            ' matches nothing.
            Case 33 To LeaveTakingPresentation.DayOfYear
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of the Hypapante - (Tone 3)" & vbCrLf & "O Mother of God, hope and strength of all Christians,watch over those who place their hope in you, O Most Pure One. Let us, O Faithful, glorify the First-Born, the eternal Word of God, born of the Virgin all-pure; for we have seen beyond the shadow and the letter of the Law a sign of Christ in these words, 'Every male opening the womb shall be called Holy to the Lord!'"
            Case 85
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of the Annunciation - (Tone 4)" & vbCrLf & "O earth, proclaim the glad tidings of a great joy, and you heavens sing a hymn of praise to the glory of God. No profane hand may touch the living Ark of God, but the lips of the faithful will never cease to sing your praise, repeating with joy the angel's words: 'Hail, O Full of Grace, the Lord is with you!'"
            ' Transfiguration alternates by parity over 219 to 226: odd indexes take the Tone 4
            ' text and even ones the Tone 8 text.
            Case 219, 221, 223, 225
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of the Transfiguration - (Tone 4)" & vbCrLf & "You gave birth without stain, for it was God incarnate in the flesh, who came forth from your womb. He was seen on earth and conversed with men. Wherefore, O Mother of God, we all exalt you."
            Case 220, 222, 224, 226
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of the Transfiguration - (Tone 8)" & vbCrLf & "All were filled with amazement upon hearing of the ineffable condescension of God: for the Most High saw fit to come down in a body and to become man in the womb of the Virgin. O pure Theotokos, all we the faithful magnify you!"
            Case 228, 230, 232, 234, 235
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of the Dormition - (Tone 1)" & vbCrLf & "All human generations bless you, O Mother of God! The laws of nature were overcome in you, O pure Virgin: for your birth-giving left you a virgin, and your death became the herald of your life. O you who remained a virgin after giving birth, and alive after having died, O Mother of God, deign always to save your inheritance."
            Case 229, 231, 233, 236
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of the Dormition - (Tone 4)" & vbCrLf & "The angels, as they looked upon the Dormition of the all-holy and spotless Virgin, were struck with wonder, seeing how the Virgin went up from earth to heaven. Let every human being take up a torch, and let us dance in spirit; and let the immaterial spirits celebrate this holy feast of the Mother of God and cry out: 'Rejoice, O all-blessed and pure and ever-virgin Theotokos!'"
            Case 252, 254, 255
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of the Nativity of the Theotokos - (Tone 8)" & vbCrLf & "Mothers cannot be virgins, nor virgins mothers and yet in you, O Theotokos, both virginity and motherhood were planned and fulfilled. Wherefore all the peoples of the earth unceasingly extol you."
            Case 253, 256
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of the Nativity of the Theotokos - (Tone 2)" & vbCrLf & "The Divine Light that rose before the dawn and dwelt bodily among us ineffably took flesh from your virginal womb. We magnify you, O blessed Virgin and Mother of God! "
            Case 258, 260, 262, 264
                GOHirmos.Text = "Hirmos of the Ninth Ode (First Canon) of Orthros of the Exaltation of the Cross - (Tone 8)" & vbCrLf & "O Theotokos, you became a mystical paradise when without tilling you brought forth Christ our God by whom the life-giving tree of the Cross was planted on earth. Therefore, seeing Him on the Cross, we adore Him and we magnify you!"
            Case 259, 261, 263, 265
                GOHirmos.Text = "Hirmos of the Ninth Ode (Second Canon) of Orthros of the Exaltation of the Cross - (Tone 8)" & vbCrLf & "Today the Death that came to our race through eating from the forbidden tree is made ineffective through the triumph of the Cross. The curse of our mother Eve that fell on the human race is destroyed by the pure fruit of the Mother of God, whom all the powers of heaven magnify."
            Case 326, 328
                GOHirmos.Text = "Hirmos of the Ninth Ode (First Canon) of Orthros of the Presentation of Our Lady - (Tone 4)" & vbCrLf & "The angels were stunned as they saw the Virgin coming in: 'How has she entered in glory into the Holy of Holies?' O Mother of God, you are the living Ark of God: no profane hand may touch you, but the lips of the faithful will never cease to sing your praise, repeating with joy the angel's words: 'O Pure Virgin, you are indeed raised above all creatures!'"
            Case 327, 329, 330
                GOHirmos.Text = "Hirmos of the Ninth Ode (Second Canon) of Orthros of the Presentation of Our Lady - (Tone 1)" & vbCrLf & "O my soul, magnify the one who was offered in the Temple of the Lord and blessed by the hands of the priests! Mary, the child of God, the fruit of the promise has come forth from the just Joachim and Anne. In her tender youth, she is brought as pleasing incense, a holy offering into the sanctuary of God, to dwell in the Holy of Holies. Wherefore she is holy."
            ' Values up to 366 are listed. An index that matches no case in this block keeps the
            ' Basil or default text set above.
            Case 360, 362, 364, 365
                GOHirmos.Text = "Hirmos of the Ninth Ode (First Canon) of Orthros of the Nativity of Our Lord - (Tone 1)" & vbCrLf & "Magnify, O my soul, the Virgin more glorious than the heavenly powers. Behold a strange and wonderful mystery: the cave is heaven, the Virgin a cherubic throne, the manger a noble place where reposes Christ the Uncontainable God. Let us praise and magnify him!"
            Case 361, 363, 366
                GOHirmos.Text = "Hirmos of the Ninth Ode (Second Canon) of Orthros of the Nativity of Our Lord - (Tone 1)" & vbCrLf & "The Magi and the shepherds bring gifts: gold, frankincense, and myrrh. O Virgin, we should prefer to be silent, for silence is harmless, and our love is too great, when compared to our poor attempts at singing your perpetual praise, O Mother, grant us the ability to match the greatness of our desire."
        End Select

        ' This second Select runs after the calendar one whatever its outcome, so when both
        ' indexes match, the Triodion hirmos replaces the calendar one. An index matching no case
        ' here leaves the earlier choice in place.
        Select Case TriodionIndex
            Case 62
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of Saturday of the Akathist - (Tone 4)" & vbCrLf & "Let every human being take up a torch and let him dance with spiritual joy! Let the whole spiritual creation celebrate the Feast of the Mother of God and cry out: 'Hail, O pure Theotokos, all-blessed and ever-virgin!'"
            Case 69
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of Saturday of Lazarus - (Tone 8)" & vbCrLf & "Come, you Nations of the world, let us honour with hymns of glory the pure Theotokos, who carried the divine Fire in her womb, and yet was not burnt. Let us magnify her with constant hymns of praise!"
            Case 70
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of Palm Sunday - (Tone 4)" & vbCrLf & "The Lord is God and he has appeared to us. Let us celebrate and rejoice! Come, let us glorify Christ, and with palms and branches sing to him canticles of praise: Blessed is he, who comes in the name of the Lord, our Savior!"
            ' Outside the Thomas and Mid-Pentecost ranges, the two Easter texts alternate by
            ' parity from 77 to 114: odd indexes take this text and even ones the next. The
            ' exception is 115, which is odd but listed with the second text. Index 105 sits
            ' inside the Mid-Pentecost stretch yet takes this Easter text.
            Case 77, 79, 81, 83, 91, 93, 95, 97, 99, 105, 109, 111, 113
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of Easter - (Tone 1)" & vbCrLf & "The angel cried out To the one who Is full Of grace: 'Hail, O Immaculate Virgin! Hail, again! For your Son Is risen from the tomb On the third day! 'Shine, shine, O new Jerusalem, for the glory of the Lord has shone upon you. Rejoice and be glad, O Sion; and you, O Pure One, O Mother of God, exult in the resurrection of your Son!"
            Case 78, 80, 82, 92, 94, 96, 98, 100, 110, 112, 114, 115
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of Easter - (Tone 1)" & vbCrLf & "Christ is the new Passover, the sacrificed Victim, the Lamb of God who takes away the sin of the world. Shine, shine, O new Jerusalem, for the glory of the Lord has shone upon you. Rejoice and be glad, O Sion; and you, O Pure One, O Mother of God, exult in the resurrection of your Son! "
            Case 84 To 90
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of Thomas Sunday - (Tone 5)" & vbCrLf & "O shining Light, O Mother of God, honourable without compare, you are higher in dignity than any other creature. We magnify you with hymns."
            ' 105 is left out of this case because it is already listed with the first Easter
            ' text.
            Case 101 To 104, 106 To 108
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of Mid-Pentecost - (Tone 8)" & vbCrLf & "Mothers cannot be virgins, nor virgins mothers. And yet in you, O Mother of God, both virginity and motherhood were planned and fulfilled. Wherefore all the peoples of the earth unceasingly extol you."
            Case 116, 118, 120, 122
                GOHirmos.Text = "Hirmos of the Ninth Ode (First Canon) of Orthros of the Ascension - (Tone 5)" & vbCrLf & "O you, who have given birth in time to the One, whom no limit of time can hold, you thus have become the Mother of God in a manner beyond understanding and beyond words. We, the faithful, magnify you in one mind."
            Case 117, 119, 121, 123, 124
                GOHirmos.Text = "Hirmos of the Ninth Ode (Second Canon) of Orthros of the Ascension - (Tone 4)" & vbCrLf & "Seeing the Ascension of the Lord, the Angels were seized with amazement: how can he be taken up gloriously from earth to heaven? O Generosity surpassing understanding! O Mystery evoking astonishment! The Master of All ascends from earth to heaven and sends down the Holy Spirit upon his disciples to enlighten their hearts and inflame them with his grace."
            ' Index 125, between the Ascension and Pentecost ranges, matches no case here and
            ' keeps whatever the calendar block or the default chose.
            Case 126, 128, 130, 131
                GOHirmos.Text = "Hirmos of the Ninth Ode (First Canon) of Orthros of Pentecost - (Tone 7)" & vbCrLf & "You conceived in virginity, lending a body to the Word, the Creator of all, O Virgin Mother, O Theotokos, Receptacle of the Uncontainable God, Abode of your limitless Maker, we magnify you."
            Case 127, 129, 132
                GOHirmos.Text = "Hirmos of the Ninth Ode (Second Canon) of Orthros of Pentecost - (Tone 4)" & vbCrLf & "Hail, O Queen, glory of virgins and mothers, for your praise is beyond the eloquence of the most cultured tongues, and every mind is amazed at your birth-giving. Wherefore, we magnify you!"
            Case 137
                GOHirmos.Text = "Hirmos of the Ninth Ode of Orthros of the Divine Body - (Tone 2)" & vbCrLf & "Let all the souls of the faithful be gladdened and glorified as they receive the Body of Christ, their Saviour. For he has satisfied their hunger with his heavenly goods and granted them a tremendous favour by offering himself as a sacrifice of redemption for their sake. Wherefore, together with the Mother of God, we send up glory to him."
        End Select
    End Sub

#End Region

#Region "APOLYSIS"

    ''' <summary>
    ''' Builds the dismissal by concatenating seven pieces in a fixed order: the Christ phrase, the
    ''' Theotokos phrase, a weekday intercession, the liturgy saint, the church line, the ancestors
    ''' line and the closing prayer. Only the Christ phrase, the weekday piece and the saint piece
    ''' vary; the rest are fixed text.
    ''' </summary>
    Private Sub APOLYSIS_INDEXING()
        ' The opening phrase is chosen in three passes, like the hirmos: weekday, then
        ' CalendarIndex, then TriodionIndex, each overwriting the last.
        Dim Christ_string As String = "May Christ our True God"
        ' On a Sunday this is only the starting value, and any matching calendar or Triodion case
        ' below replaces it. For example, a Sunday with CalendarIndex 360 gets the Nativity phrase
        ' instead.
        If DatePicker.Value.DayOfWeek = DayOfWeek.Sunday Then
            Christ_string = "May Christ our True God who is risen from the dead"
        End If

        ' Unlike the hirmos, whole feast ranges are used here. Every index from 6 to 14 gets the
        ' same phrase, even though the hirmos alternates between two texts within that range.
        Select Case CalendarIndex
            Case 1
                Christ_string = "May Christ our true God who accepted to be circumcised on the eighth day for our salvation"
            Case 6 To 14
                Christ_string = "May Christ our true God who accepted to be baptized by John in the Jordan for our salvation"
            ' This range shares the runtime bound used in HIRMOS_INDEXING, so a change to
            ' LeaveTakingPresentation moves both routines together.
            Case 33 To LeaveTakingPresentation.DayOfYear
                Christ_string = "May Christ our true God who accepted to be carried in the arms of Simeon the Just for our salvation"
            Case 85
                Christ_string = "May Christ our true God who accepted to be incarnate from the Virgin for our salvation"
            Case 219 To 226
                Christ_string = "May Christ our true God who was transfigured in glory on Mount Tabor for our salvation"
            ' Indexes 258 to 265 get the resurrection wording whatever the weekday.
            Case 258 To 265
                Christ_string = "May Christ our true God who is risen from the dead"
            Case 360 To 366
                Christ_string = "May Christ our true God who was born in a cave and laid in a manger for our salvation"
        End Select
        ' This block is applied last, so an index matching both blocks gets the Triodion phrase.
        ' The resurrection phrase in these cases is spelled "true" in lower case, while the Sunday
        ' default above uses "True", so the capital shown depends on which branch set it.
        Select Case TriodionIndex
            ' 20 and 125 have no hirmos case of their own, but here they still get the
            ' resurrection phrase on any weekday.
            Case 20, 125
                Christ_string = "May Christ our true God who is risen from the dead"
            Case 70
                Christ_string = "May Christ our true God who entered Jerusalem in great glory"
            ' Day 84, Thomas Sunday, takes the Thomas phrase, as the hirmos gives it Thomas Sunday's text.
            Case 77 To 83, 91 To 115
                Christ_string = "May Christ our true God who is risen from the dead"
            ' This range and the one before it do not overlap, so their order does not change the
            ' result.
            Case 84 To 90
                Christ_string = "May Christ our true God who has trampled death and confirmed Thomas in faith for our salvation"
            Case 116 To 124
                Christ_string = "May Christ our true God who ascended in glory to Heaven for our salvation"
            Case 126 To 132
                Christ_string = "May Christ our true God who sent down His Holy Spirit from Heaven in form of tongues of fire upon His holy Disciples and Apostles for our salvation"
            Case 137
                Christ_string = "May Christ our true God who gave us His Body and Blood as true food and drink for our salvation"
        End Select

        ' The two routines detect the Basil liturgy from different controls: this one reads
        ' GOLiturgy, while HIRMOS_INDEXING reads LiturgyCALTextBox.
        Dim John_string As String = "and of our father among the saints John Chrysostom, Archbishop of Constantinople, "
        ' The comparison is exact and case-sensitive: it matches the text DIVINE_LITURGY_INDEXING sets.
        If GOLiturgy.Text = "Liturgy Of St. Basil" Then
            John_string = "and of our father among the saints Basil the Great, Archbishop of Caesarea in Cappadocia, "
        End If

        ' It begins with a comma and a space so it attaches directly to any Christ_string, none of
        ' which ends in punctuation.
        Dim Theotokion_string As String = ", through the prayers of His spotless and all-pure Mother, "

        Dim Alternating_Theotokos_string As String = " And of the holy And just ancestors of Christ God, Joachim And Ann, And of all the saints, may this same Christ have mercy on us And save us, For He Is good And loves mankind. "
        ' It ends in a comma with no trailing space. The words stay apart only because
        ' Alternating_Theotokos_string, which always follows it, starts with a space.
        Dim Church_string As String = "And through the intercession of St. N., patron of this holy church And of St. N. whose memory we celebrate today,"
        Dim Last_String As String = "Through the prayers of our Holy Fathers (or Holy Master if the Bishop or Patriarch is present), Lord Jesus Christ our God, have mercy on us and save us. Amen."
        ' All seven DayOfWeek values are covered, with Wednesday and Friday sharing one case.
        ' GOApolysis.Text is therefore replaced on every call and never keeps text from an earlier
        ' date.
        Select Case DatePicker.Value.DayOfWeek
            Case DayOfWeek.Sunday
                ' Every branch has the same shape, and only the literal between Theotokion_string
                ' and John_string differs. A change to the shared pieces belongs in the variables
                ' above rather than in each case.
                GOApolysis.Text = Christ_string & Theotokion_string & "and of His glorious Apostles who are worthy of all praise, " & John_string & Church_string & Alternating_Theotokos_string & Last_String
            Case DayOfWeek.Monday
                GOApolysis.Text = Christ_string & Theotokion_string & "and through the intercession of the heavenly, honorable and bodiless powers of Heaven, and of His glorious Apostles who are worthy of all praise, " & John_string & Church_string & Alternating_Theotokos_string & Last_String
            Case DayOfWeek.Tuesday
                GOApolysis.Text = Christ_string & Theotokion_string & "and through the intercession of the glorious Prophet the Forerunner, John the Baptist, and of His glorious Apostles who are worthy of all praise, " & John_string & Church_string & Alternating_Theotokos_string & Last_String
            Case DayOfWeek.Wednesday, DayOfWeek.Friday
                GOApolysis.Text = Christ_string & Theotokion_string & "and through the power of the Glorious and Life-Giving Cross, and of His glorious Apostles who are worthy of all praise, " & John_string & Church_string & Alternating_Theotokos_string & Last_String
            Case DayOfWeek.Thursday
                ' Thursday and Saturday put the Apostles before the extra intercession, while
                ' Monday, Tuesday, Wednesday and Friday put it after, so the literals cannot be
                ' swapped between cases unchanged.
                GOApolysis.Text = Christ_string & Theotokion_string & "and of His glorious Apostles who are worthy of all praise, and of our Father among the Saints Nicholas the Wonderworker, Archbishop of Myra in Lycia, " & John_string & Church_string & Alternating_Theotokos_string & Last_String
            Case DayOfWeek.Saturday
                GOApolysis.Text = Christ_string & Theotokion_string & "and of His glorious Apostles who are worthy of all praise, and through the intercession of the holy, glorious and triumphant martyrs, and of our God-Bearing Fathers, " & John_string & Church_string & Alternating_Theotokos_string & Last_String
        End Select

    End Sub
#End Region
End Class
