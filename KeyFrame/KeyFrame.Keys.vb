' Turns a set of on-screen buttons into a Thai character keyboard inside a user control.
' SetKeyValue gives 81 KeyButton controls a Thai consonant, vowel, mark or digit plus a tooltip.
' Two shared handlers turn a button's click or hover into the current character, store it in
' mCharakter, expose it through Symbol, and raise KeyPressed or RollOver. A listener therefore
' reads Symbol inside its event handler. RollOverSensitive switches between two exclusive modes,
' hover-only or click-only, and copies the choice to every child button.
Partial Public Class KeyFrame
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns the character chosen by the last click or hover that was accepted. It keeps that
    ''' value until another accepted event replaces it. Before any event, it holds mCharakter's
    ''' initial value.
    ''' </summary>
    Public ReadOnly Property Symbol() As String
        Get
            Return mCharakter
        End Get
    End Property

    ''' <summary>
    ''' Assigns each button the text it sends and its tooltip. Buttons 1 to 44 get the consonants in
    ''' alphabet order, 45 to 59 vowels, 60 to 63 tone marks, 64 to 70 further marks and letters,
    ''' and 71 to 81 the baht sign and the Thai digits zero to nine. Until this runs, the handlers
    ''' report whatever Symbol and SpecialSymbol the buttons started with.
    ''' </summary>
    Private Sub SetKeyValue()
        ' Spacing characters get only Symbol and KeyToolTip. The handlers fall back to Symbol only
        ' when SpecialSymbol is empty.
        KeyButton1.Symbol = "ก" : KeyButton1.KeyToolTip = "1 - ก ไก่ - Gor  GAI - g / k  - " 'GO KAI PEAK
        KeyButton2.Symbol = "ข" : KeyButton2.KeyToolTip = "2 - ข ไข่ - Kor Kai - k / k - 2" 'KO QAI EGG
        KeyButton3.Symbol = "ฃ" : KeyButton3.KeyToolTip = "3 - ฃ ฃวด - Khor Khuad" 'Obsolete
        KeyButton4.Symbol = "ค" : KeyButton4.KeyToolTip = "4 - ค ควาย - Kor Kwai" 'KO KWAI BUF.
        KeyButton5.Symbol = "ฅ" : KeyButton5.KeyToolTip = "5 - ฅ ฅน - Kor Khon"  'KO KON ( PER )
        KeyButton6.Symbol = "ฆ" : KeyButton6.KeyToolTip = "6 - ฆ ระฆัง - Khor Ra-kung" 'KO RAKANG
        KeyButton7.Symbol = "ง" : KeyButton7.KeyToolTip = "7 - ง งู - Ngor Ngoo" 'NGO Ngoo SNAKE
        KeyButton8.Symbol = "จ" : KeyButton8.KeyToolTip = "8 - จ จาน - Jor Jaan" 'CO DAN 
        KeyButton9.Symbol = "ฉ" : KeyButton9.KeyToolTip = "9 - ฉ ฉิ่ง - Chor Ching" 'CHO CHING CHIME
        KeyButton10.Symbol = "ช" : KeyButton10.KeyToolTip = "10 - ช ช้าง - Chor Chang" 'CHO CHANG elephant
        KeyButton11.Symbol = "ซ" : KeyButton11.KeyToolTip = "11 - ซ โซ่ - Sor So" 'SO SOE CHAIN
        KeyButton12.Symbol = "ฌ" : KeyButton12.KeyToolTip = "12 - ฌ เฌอ - Chor Cher" 'CHO CHOE GIRL BUSH
        KeyButton13.Symbol = "ญ" : KeyButton13.KeyToolTip = "13 - ญ หญิง - Yor Ying" 'YO YING WOMAN
        KeyButton14.Symbol = "ฎ" : KeyButton14.KeyToolTip = "14 - ฎ ชฎา - Dor Cha-Daa" 'DO CHADA
        KeyButton15.Symbol = "ฏ" : KeyButton15.KeyToolTip = "15 - ฏ ปฏัก - Tor Pa-Tuk " 'TO PATUK Goad 
        KeyButton16.Symbol = "ฐ" : KeyButton16.KeyToolTip = "16 - ฐ ฐาน - Thor Tharn" 'THO THAN BASE
        KeyButton17.Symbol = "ฑ" : KeyButton17.KeyToolTip = "17 - ฑ มณโฑ - Thor Mon-Tho" ' THO MONTHO
        KeyButton18.Symbol = "ฒ" : KeyButton18.KeyToolTip = "18 - ฒ ผู้เฒ่า - Thor Phoo Thao" 'THO pu THAO VETERAN ( per )
        KeyButton19.Symbol = "ณ" : KeyButton19.KeyToolTip = "19 - ณ เณร - Nor Nayn" 'NO NEN novice
        KeyButton20.Symbol = "ด" : KeyButton20.KeyToolTip = "20 - ด เด็ก - Dor Dek" ' DO DEK child
        KeyButton21.Symbol = "ต" : KeyButton21.KeyToolTip = "21 - ต เต่า - Tor Tao" 'TO TAO TURTLE
        KeyButton22.Symbol = "ถ" : KeyButton22.KeyToolTip = "22 - ถ ถุง - Thor Thoong " 'THO THUNG sack
        KeyButton23.Symbol = "ท" : KeyButton23.KeyToolTip = "23 - ท ทหาร - Tor Thaharn" 'THO THAHAN soldier
        KeyButton24.Symbol = "ธ" : KeyButton24.KeyToolTip = "24 - ธ ธง - Thor Thohng" 'THO THONG flag
        KeyButton25.Symbol = "น" : KeyButton25.KeyToolTip = "25 - น หนู - Nor Noo" 'NO NU mouse
        KeyButton26.Symbol = "บ" : KeyButton26.KeyToolTip = "26 - บ ใบไม่ - Bor Bai Mai" 'BO BAIMAI leaf
        KeyButton27.Symbol = "ป" : KeyButton27.KeyToolTip = "27 - ป ปลา - Por Plaa" 'PO PLA fish
        KeyButton28.Symbol = "ผ" : KeyButton28.KeyToolTip = "28 - ผ ผึ้ง - Phor Pheung" 'PHO PHUEN bee
        KeyButton29.Symbol = "ฝ" : KeyButton29.KeyToolTip = "29 - ฝ ฝา - Fhor Fhaa" 'FO FA lid
        KeyButton30.Symbol = "พ" : KeyButton30.KeyToolTip = "30 - พ พาน - Phor Phaan" 'PHO PHAN tray
        KeyButton31.Symbol = "ฟ" : KeyButton31.KeyToolTip = "31 - ฟ ฟัน - For Fun" 'FO FAN teeth
        KeyButton32.Symbol = "ภ" : KeyButton32.KeyToolTip = "32 - ภ สำเภา - Phor Samphao" 'PHO samphow sail Boat
        KeyButton33.Symbol = "ม" : KeyButton33.KeyToolTip = "33 - ม ม้า - Mor Maa" 'MO MA Horse
        KeyButton34.Symbol = "ย" : KeyButton34.KeyToolTip = "34 - ย ยักษ์ - Yor Yuk" 'YO YAK giant
        KeyButton35.Symbol = "ร" : KeyButton35.KeyToolTip = "35 - ร เรีือ - Ror Rua" 'RO RUA boat 
        KeyButton36.Symbol = "ล" : KeyButton36.KeyToolTip = "36 - ล ลิง - Lor Ling" 'LO LING monkey
        KeyButton37.Symbol = "ว" : KeyButton37.KeyToolTip = "37 - ว แหวน - Wor Whaen" 'wo win ring
        KeyButton38.Symbol = "ศ" : KeyButton38.KeyToolTip = "38 - ศ ศาลา - Sor Saalaa" 'SO SALA PAVILION
        KeyButton39.Symbol = "ษ" : KeyButton39.KeyToolTip = "39 - ษ ฦๅษี - Sor Reu-See" 'SO RISI hermit
        KeyButton40.Symbol = "ส" : KeyButton40.KeyToolTip = "40 - ส เสือ - Sor Sua" 'SO SUA tiger
        KeyButton41.Symbol = "ห" : KeyButton41.KeyToolTip = "41 - ห หีบ - Hor Heep" 'HO HIP box
        KeyButton42.Symbol = "ฬ" : KeyButton42.KeyToolTip = "42 - ฬ จุฬา - Lor Chulaa" 'Lo Chula kite
        KeyButton43.Symbol = "อ" : KeyButton43.KeyToolTip = "43 - อ อ่าง - Or Ang" 'OU ANG BASIN
        KeyButton44.Symbol = "ฮ" : KeyButton44.KeyToolTip = "44 - ฮ นกฮูก - Hor Nok Hoog" 'HO NOK HUK OWL
        'Vowels
        KeyButton45.Symbol = "ะ" : KeyButton45.KeyToolTip = "1 - Sara a - After"
        ' A combining mark cannot stand alone, so Symbol gets a leading space for display and
        ' SpecialSymbol pairs the mark with the consonant ค. The handlers keep only the last
        ' character, so a click here yields "ั" without the ค and without the space. Each Symbol
        ' in this method that starts with a space also has a SpecialSymbol, so the space never
        ' reaches mCharakter.
        KeyButton46.Symbol = " ั" : KeyButton46.SymbolSpecial = "คั" : KeyButton46.KeyToolTip = "2 - Sara a - Between"
        KeyButton47.Symbol = "า" : KeyButton47.KeyToolTip = "4 - Sara aa - After"
        ' Sara am is a spacing vowel but still gets a SpecialSymbol. Right on "คำ" returns "ำ",
        ' the same character as Symbol, so the result matches the plain path.
        KeyButton48.Symbol = "ำ" : KeyButton48.SymbolSpecial = "คำ" : KeyButton48.KeyToolTip = "5 - Sara am - After"
        KeyButton49.Symbol = " ิ" : KeyButton49.SymbolSpecial = "คิ" : KeyButton49.KeyToolTip = "6 - Sara i - Above"
        KeyButton50.Symbol = " ี" : KeyButton50.SymbolSpecial = "คี" : KeyButton50.KeyToolTip = "7 - Sara ii - Above"
        KeyButton51.Symbol = " ึ" : KeyButton51.SymbolSpecial = "คึ" : KeyButton51.KeyToolTip = "8 - Sara eu! (short) - Above"
        KeyButton52.Symbol = " ื" : KeyButton52.SymbolSpecial = "คื" : KeyButton52.KeyToolTip = "9 - Sara eu (longer) - Above"
        KeyButton53.Symbol = " ุ" : KeyButton53.SymbolSpecial = "คุ" : KeyButton53.KeyToolTip = "10 - Sara oo! - Below"
        KeyButton54.Symbol = " ู" : KeyButton54.SymbolSpecial = "คู" : KeyButton54.KeyToolTip = "11 - Sara oo - Below"
        KeyButton55.Symbol = "เ" : KeyButton55.KeyToolTip = "12 - Sara eh - Before"
        KeyButton56.Symbol = "แ" : KeyButton56.KeyToolTip = "21 - Sara ae - Before"
        KeyButton57.Symbol = "โ" : KeyButton57.KeyToolTip = "23 - Sara o - Before"
        KeyButton58.Symbol = "ใ" : KeyButton58.KeyToolTip = "25 - Sara ai, Mai Muan - Before"
        KeyButton59.Symbol = "ไ" : KeyButton59.KeyToolTip = "26 - Sara ai, Mai Malai - Before"
        ' Tone marks follow the same pattern as the vowels above and below the line: a spaced
        ' Symbol for the button face, and a ค-based SpecialSymbol whose last character is the mark
        ' that gets sent.
        KeyButton60.Symbol = " ่" : KeyButton60.SymbolSpecial = "ค่" : KeyButton60.KeyToolTip = "Mai Ek"
        KeyButton61.Symbol = " ้" : KeyButton61.SymbolSpecial = "ค้" : KeyButton61.KeyToolTip = "Mai Tho"
        KeyButton62.Symbol = " ๊" : KeyButton62.SymbolSpecial = "ค๊" : KeyButton62.KeyToolTip = "Mai Tri"
        KeyButton63.Symbol = " ๋" : KeyButton63.SymbolSpecial = "ค๋" : KeyButton63.KeyToolTip = "Mai Jattawa"
        'Special SARA
        KeyButton64.Symbol = " ็" : KeyButton64.SymbolSpecial = "ค็" : KeyButton64.KeyToolTip = "Mai Taikhu"
        KeyButton65.Symbol = " ์" : KeyButton65.SymbolSpecial = "ค์" : KeyButton65.KeyToolTip = "Mai Thantakhat, Karan"
        KeyButton66.Symbol = "ๆ" : KeyButton66.KeyToolTip = "Mai Yamok"
        KeyButton67.Symbol = "ฯ" : KeyButton67.KeyToolTip = "Pai Yaan noi"
        KeyButton68.Symbol = "ฤ" : KeyButton68.KeyToolTip = "Ru"
        KeyButton69.Symbol = "ฦ" : KeyButton69.KeyToolTip = "Lu"
        KeyButton70.Symbol = "ๅ" : KeyButton70.KeyToolTip = "Lakkhangyao"
        'Thai number
        KeyButton71.Symbol = "฿" : KeyButton71.KeyToolTip = "บาท - Bath Currency Symbol"
        ' Digits send the Thai numeral itself; the tooltip gives its Arabic value and its Thai
        ' name.
        KeyButton72.Symbol = "๐" : KeyButton72.KeyToolTip = "0 - ศูนย์"
        KeyButton73.Symbol = "๑" : KeyButton73.KeyToolTip = "1 - หนึ่ง"
        KeyButton74.Symbol = "๒" : KeyButton74.KeyToolTip = "2 - สอง"
        KeyButton75.Symbol = "๓" : KeyButton75.KeyToolTip = "3 - สาม"
        KeyButton76.Symbol = "๔" : KeyButton76.KeyToolTip = "4 - สี่"
        KeyButton77.Symbol = "๕" : KeyButton77.KeyToolTip = "5 - ห้า"
        KeyButton78.Symbol = "๖" : KeyButton78.KeyToolTip = "6 - หก"
        KeyButton79.Symbol = "๗" : KeyButton79.KeyToolTip = "7 - เจ็ด"
        KeyButton80.Symbol = "๘" : KeyButton80.KeyToolTip = "8 - แปด"
        KeyButton81.Symbol = "๙" : KeyButton81.KeyToolTip = "9 - เก้า"
    End Sub

    ''' <summary>
    ''' Chooses which kind of event the buttons report. True makes hover the only trigger and False
    ''' makes clicks the only trigger, because each handler returns early when the other mode is
    ''' active.
    ''' </summary>
    Public Property RollOverSensitive() As Boolean
        Get
            Return mRollOverSensitive
        End Get
        Set(ByVal Value As Boolean)
            ' Benutzt die Hilfeeigenschaft, um den Wert zu setzen. 
            mRollOverSensitive = Value
            ' The For Each casts every entry in Me.Controls to KeyButton.KeyButton, so every
            ' direct child of this control must be a KeyButton; any other control type raises an
            ' InvalidCastException here. Pushing the flag down keeps each button's own mode in
            ' step with the frame's.
            For Each window As KeyButton.KeyButton In Me.Controls
                window.RollOverSensitive = mRollOverSensitive
            Next
        End Set
    End Property

    ''' <summary>
    ''' The event carries no data, so a handler must read Symbol to learn which character was
    ''' pressed.
    ''' </summary>
    Public Delegate Sub KeyPressedEventHandler()
    ''' <summary>
    ''' One handler serves all 81 buttons. It receives the button's Symbol and SpecialSymbol rather
    ''' than the sender, so it works only from the text passed in and cannot tell which button
    ''' fired.
    ''' </summary>
    Private Sub KeyButton_ButtonClick(ByVal Symbol As String, ByVal SpecialSymbol As String) Handles _
    KeyButton4.ButtonClick, KeyButton7.ButtonClick, KeyButton11.ButtonClick, KeyButton1.ButtonClick, _
    KeyButton2.ButtonClick, KeyButton3.ButtonClick, KeyButton5.ButtonClick, KeyButton6.ButtonClick, _
    KeyButton8.ButtonClick, KeyButton9.ButtonClick, KeyButton12.ButtonClick, KeyButton13.ButtonClick, _
    KeyButton14.ButtonClick, KeyButton15.ButtonClick, KeyButton16.ButtonClick, KeyButton17.ButtonClick, _
    KeyButton18.ButtonClick, KeyButton19.ButtonClick, KeyButton20.ButtonClick, KeyButton21.ButtonClick, _
    KeyButton10.ButtonClick, KeyButton22.ButtonClick, KeyButton23.ButtonClick, KeyButton24.ButtonClick, _
    KeyButton25.ButtonClick, KeyButton26.ButtonClick, KeyButton27.ButtonClick, KeyButton28.ButtonClick, _
    KeyButton29.ButtonClick, KeyButton30.ButtonClick, KeyButton31.ButtonClick, KeyButton32.ButtonClick, _
    KeyButton33.ButtonClick, KeyButton34.ButtonClick, KeyButton35.ButtonClick, KeyButton36.ButtonClick, _
    KeyButton37.ButtonClick, KeyButton38.ButtonClick, KeyButton39.ButtonClick, KeyButton40.ButtonClick, _
    KeyButton41.ButtonClick, KeyButton42.ButtonClick, KeyButton43.ButtonClick, KeyButton44.ButtonClick, _
    KeyButton45.ButtonClick, KeyButton46.ButtonClick, KeyButton47.ButtonClick, KeyButton48.ButtonClick, _
    KeyButton49.ButtonClick, KeyButton50.ButtonClick, KeyButton51.ButtonClick, KeyButton52.ButtonClick, _
    KeyButton53.ButtonClick, KeyButton54.ButtonClick, KeyButton55.ButtonClick, KeyButton56.ButtonClick, _
    KeyButton57.ButtonClick, KeyButton58.ButtonClick, KeyButton59.ButtonClick, KeyButton60.ButtonClick, _
    KeyButton61.ButtonClick, KeyButton62.ButtonClick, KeyButton63.ButtonClick, KeyButton64.ButtonClick, _
    KeyButton65.ButtonClick, KeyButton66.ButtonClick, KeyButton67.ButtonClick, KeyButton68.ButtonClick, _
    KeyButton75.ButtonClick, KeyButton76.ButtonClick, KeyButton77.ButtonClick, KeyButton79.ButtonClick, _
    KeyButton80.ButtonClick, KeyButton81.ButtonClick, KeyButton70.ButtonClick, KeyButton69.ButtonClick, _
    KeyButton72.ButtonClick, KeyButton71.ButtonClick, KeyButton74.ButtonClick, KeyButton73.ButtonClick, _
    KeyButton78.ButtonClick
        ' In hover mode clicks are ignored entirely: mCharakter keeps the last hovered character
        ' and KeyPressed is not raised.
        If mRollOverSensitive = True Then Exit Sub
        ' A non-empty SpecialSymbol marks a combining character, and taking its last character
        ' drops the ค base, so "คุ" gives "ุ". An empty SpecialSymbol means Symbol is already the
        ' exact character to send.
        If SpecialSymbol <> "" Then
            'Rechter Teil des Wortes
            mCharakter = Microsoft.VisualBasic.Right(SpecialSymbol, 1)
        Else
            mCharakter = Symbol
        End If
        ' mCharakter is set before the event is raised, so a listener reading Symbol during
        ' KeyPressed sees the new character.
        RaiseEvent KeyPressed()
    End Sub

    ''' <summary>
    ''' Uses the same empty signature as KeyPressedEventHandler; listeners read Symbol while
    ''' handling RollOver.
    ''' </summary>
    Public Delegate Sub RollOverEventHandler()
    ''' <summary>
    ''' Mirrors KeyButton_ButtonClick for hover events from the same 81 buttons. Both handlers write
    ''' mCharakter, so whichever mode is active decides what Symbol returns.
    ''' </summary>
    Private Sub KeyButton_RollOver(ByVal Symbol As String, ByVal SpecialSymbol As String) Handles _
    KeyButton4.RollOver, KeyButton7.RollOver, KeyButton11.RollOver, KeyButton1.RollOver, _
    KeyButton2.RollOver, KeyButton3.RollOver, KeyButton5.RollOver, KeyButton6.RollOver, _
    KeyButton8.RollOver, KeyButton9.RollOver, KeyButton12.RollOver, KeyButton13.RollOver, _
    KeyButton14.RollOver, KeyButton15.RollOver, KeyButton16.RollOver, KeyButton17.RollOver, _
    KeyButton18.RollOver, KeyButton19.RollOver, KeyButton20.RollOver, KeyButton21.RollOver, _
    KeyButton10.RollOver, KeyButton22.RollOver, KeyButton23.RollOver, KeyButton24.RollOver, _
    KeyButton25.RollOver, KeyButton26.RollOver, KeyButton27.RollOver, KeyButton28.RollOver, _
    KeyButton29.RollOver, KeyButton30.RollOver, KeyButton31.RollOver, KeyButton32.RollOver, _
    KeyButton33.RollOver, KeyButton34.RollOver, KeyButton35.RollOver, KeyButton36.RollOver, _
    KeyButton37.RollOver, KeyButton38.RollOver, KeyButton39.RollOver, KeyButton40.RollOver, _
    KeyButton41.RollOver, KeyButton42.RollOver, KeyButton43.RollOver, KeyButton44.RollOver, _
    KeyButton45.RollOver, KeyButton46.RollOver, KeyButton47.RollOver, KeyButton48.RollOver, _
    KeyButton49.RollOver, KeyButton50.RollOver, KeyButton51.RollOver, KeyButton52.RollOver, _
    KeyButton53.RollOver, KeyButton54.RollOver, KeyButton55.RollOver, KeyButton56.RollOver, _
    KeyButton57.RollOver, KeyButton58.RollOver, KeyButton59.RollOver, KeyButton60.RollOver, _
    KeyButton61.RollOver, KeyButton62.RollOver, KeyButton63.RollOver, KeyButton64.RollOver, _
    KeyButton65.RollOver, KeyButton66.RollOver, KeyButton67.RollOver, KeyButton68.RollOver, _
    KeyButton75.RollOver, KeyButton76.RollOver, KeyButton77.RollOver, KeyButton79.RollOver, _
    KeyButton80.RollOver, KeyButton81.RollOver, KeyButton70.RollOver, KeyButton69.RollOver, _
    KeyButton72.RollOver, KeyButton71.RollOver, KeyButton74.RollOver, KeyButton73.RollOver, _
    KeyButton78.RollOver
        ' Outside hover mode, hovering must not overwrite the clicked character, so the handler
        ' leaves mCharakter untouched and raises nothing.
        If mRollOverSensitive = False Then Exit Sub
        ' Applies the same base-stripping rule as the click path, so a character reads the same
        ' whether it was chosen by click or by hover.
        If SpecialSymbol <> "" Then
            'Rechter Teil des Wortes
            mCharakter = Microsoft.VisualBasic.Right(SpecialSymbol, 1)
        Else
            mCharakter = Symbol
        End If
        ' Raised only after mCharakter is updated; in hover mode this is the only event the frame
        ' raises for a selection.
        RaiseEvent RollOver()

    End Sub
End Class
