' Exposes each display label as a read-only Shared String property that performs one lookup of a
' fixed key through ResourceManager, passing resourceCulture. The properties hold no state of
' their own. They share ResourceManager and resourceCulture, so a change to resourceCulture alters
' what every later read returns. Keys are grouped by the number after Res90_, and within a group
' they are ordered by the text of their names, not by numeric value. Callers need no order of
' calls: any property can be read at any time, and each read is an independent lookup.
Partial Friend Class Resources_en_EN
    
    ''' <summary>
    ''' Each accessor fetches its text anew on every read, so a culture change takes effect on the
    ''' next read. There is no setter: the returned text can be changed only in the resource data
    ''' under the key passed to GetString.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_De() As String
        Get
            ' GetString returns Nothing, rather than throwing, when the resources load but hold no
            ' entry under this key. A mistyped key shows up only as a blank or missing label at
            ' run time. The key is tied to the property only by this literal, so renaming the
            ' property leaves the key as it was.
            Return ResourceManager.GetString("Res90_100_Lang_De", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The text comes from whichever resource set matches resourceCulture, so this one property can
    ''' return different strings under different cultures.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_En() As String
        Get
            ' Take resourceCulture set to fr-FR as an example. GetString looks for this key in the
            ' fr-FR resources, then in fr, then in the neutral resources, and returns the first
            ' text it finds.
            Return ResourceManager.GetString("Res90_100_Lang_En", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Fallback works key by key. If a culture's resources lack only this entry, this property
    ''' shows the neutral text while the neighbouring properties still show translated ones.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_Es() As String
        Get
            ' If resourceCulture is Nothing, GetString uses the CurrentUICulture of the calling
            ' thread. Two threads with different UI cultures can then read different texts from
            ' this same property.
            Return ResourceManager.GetString("Res90_100_Lang_Es", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The property is ReadOnly and Shared. Callers read it as Resources_en_EN.Res90_100_Lang_Fr
    ''' without creating an instance, and any assignment to it fails to compile.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_Fr() As String
        Get
            ' The returned String can be Nothing. In Visual Basic, concatenating Nothing with &
            ' yields the other operand unchanged, so a missing entry silently drops its part of a
            ' combined label.
            Return ResourceManager.GetString("Res90_100_Lang_Fr", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Calling a member such as Length or Trim on the result throws NullReferenceException when
    ''' GetString found no entry. A caller that must not fail checks for Nothing first.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_He() As String
        Get
            ' Visual Basic string comparison treats Nothing = "" as True. A test such as If
            ' Res90_100_Lang_He = "" therefore cannot tell a missing entry from one stored as an
            ' empty string.
            Return ResourceManager.GetString("Res90_100_Lang_He", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Two reads of the property perform two lookups. Holding the result in a local keeps one
    ''' consistent text even if resourceCulture changes between the reads.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_Hr() As String
        Get
            ' GetString throws InvalidOperationException when the entry under this key exists but
            ' holds a value that is not a string. This key must therefore stay a plain string
            ' entry in the resource data.
            Return ResourceManager.GetString("Res90_100_Lang_Hr", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' GetString throws MissingManifestResourceException, rather than returning Nothing, when no
    ''' resource set can be found for resourceCulture or its parent cultures and no neutral
    ''' resources exist.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_It() As String
        Get
            ' The literal key is the only link to the resource data. Searching for the quoted
            ' text, not the property name, finds the places that name this entry directly.
            Return ResourceManager.GetString("Res90_100_Lang_It", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' A sibling label needs two things: a property of this shape, and an entry under the same key
    ''' in the neutral resources. Culture-specific sets can then add their own text for it. Without
    ''' any entry at all, the property returns Nothing.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_Pl() As String
        Get
            ' Unless IgnoreCase is set on the resource manager, the match is case-sensitive.
            ' "Res90_100_Lang_pl" would then be a different key from the one written here.
            Return ResourceManager.GetString("Res90_100_Lang_Pl", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_100_Lang_Pt() As String
        Get
            Return ResourceManager.GetString("Res90_100_Lang_Pt", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_100_Lang_Ro() As String
        Get
            Return ResourceManager.GetString("Res90_100_Lang_Ro", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_100_Lang_Ru() As String
        Get
            Return ResourceManager.GetString("Res90_100_Lang_Ru", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_100_Lang_Sl() As String
        Get
            Return ResourceManager.GetString("Res90_100_Lang_Sl", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_100_Lang_Sl and Res90_100_Lang_Sr differ by a single letter. A typo between them
    ''' returns the other entry's text with no error.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_Sr() As String
        Get
            Return ResourceManager.GetString("Res90_100_Lang_Sr", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_100_Lang_Tr() As String
        Get
            Return ResourceManager.GetString("Res90_100_Lang_Tr", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_100_Lang_US is its own key, apart from Res90_100_Lang_En. The two can carry different
    ''' texts, and editing one leaves the other unchanged.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_US() As String
        Get
            Return ResourceManager.GetString("Res90_100_Lang_US", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' This accessor does not check or alter what it returns: whatever string the resource data
    ''' holds under the key goes straight to the caller.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_100_Lang_Zn() As String
        Get
            Return ResourceManager.GetString("Res90_100_Lang_Zn", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The 102 group has three entries with word suffixes, so their order in the file is plain
    ''' alphabetical: East, Std, West.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_102_Pck_East() As String
        Get
            Return ResourceManager.GetString("Res90_102_Pck_East", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_102_Pck_Std() As String
        Get
            ' Here the property name and the key text match character for character, unlike the
            ' 104 AC and DC entries, where a space in the key becomes an underscore in the name.
            Return ResourceManager.GetString("Res90_102_Pck_Std", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_102_Pck_West() As String
        Get
            Return ResourceManager.GetString("Res90_102_Pck_West", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The resource key differs from the property name here: it contains a space and a slash
    ''' ("Res90_104_AC 230V/440V"), which a property name cannot. Renaming the entry in the resource
    ''' data must keep this exact text. Otherwise GetString finds no entry and the property returns
    ''' Nothing instead of a label.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_104_AC_230V_440V() As String
        Get
            Return ResourceManager.GetString("Res90_104_AC 230V/440V", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' As with the AC entry above, the key holds a space ("Res90_104_DC 24V") where the property
    ''' name has an underscore. The two spellings must not be aligned by editing only one side.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_104_DC_24V() As String
        Get
            Return ResourceManager.GetString("Res90_104_DC 24V", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_104_Unknown spells its suffix out in full. Res90_106_Sup_Ukn uses a short form. The
    ''' two keys are unrelated, and each literal must be kept exactly as written.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_104_Unknown() As String
        Get
            Return ResourceManager.GetString("Res90_104_Unknown", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' This key ends in the digit zero. Res90_105_Lcd_O and Res90_105_Lcd_ON below end in the
    ''' letter O. All three are distinct keys, so mixing up the two characters silently reads a
    ''' different entry or none at all.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_105_Lcd_0() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_0", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Lcd_0 to Lcd_5 form a run of six keys. Their suffixes are single digits, so string order and
    ''' numeric order agree within this run.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_105_Lcd_1() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_105_Lcd_2() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_105_Lcd_3() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_105_Lcd_4() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_105_Lcd_5() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_5", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' In string order, letter suffixes sort after digits. That is why Lcd_A follows Lcd_5 instead
    ''' of coming before the numbered entries.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_105_Lcd_A() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_A", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Letter O, not the digit zero used by Res90_105_Lcd_0. Swapping them returns the other
    ''' entry's text without any error.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_105_Lcd_O() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_O", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_105_Lcd_ON and Res90_114_ON are separate keys with separate texts, even though both
    ''' names end in ON. Changing the wording of one leaves the other unchanged.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_105_Lcd_ON() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_ON", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_105_Lcd_RN() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_RN", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_105_Lcd_TFT() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_TFT", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_105_Lcd_YG() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_YG", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_105_Lcd_YG and Res90_105_Lcd_YGN are separate keys. GetString needs the whole name, so
    ''' a read of YG never returns the YGN text.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_105_Lcd_YGN() As String
        Get
            Return ResourceManager.GetString("Res90_105_Lcd_YGN", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The 106 group mixes numeric and word suffixes. The numeric suffixes sort as text: Sup_100,
    ''' Sup_105 and Sup_110 come before Sup_220 because their first character, 1, sorts before 2.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_106_Sup_100() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_100", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_105() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_105", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_110() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_110", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_220() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_220", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Sup_220 and Sup_230 differ in one digit. A mistyped digit in the literal reads the
    ''' neighbouring entry rather than raising an error.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_106_Sup_230() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_230", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_400() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_400", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_440() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_440", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_460() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_460", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_480() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_480", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Sup_500 is the last three-digit key before the two-digit ones. Both start with 5, and its
    ''' second character, 0, sorts before the 7 of Sup_57.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_106_Sup_500() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_500", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' This entry follows Res90_106_Sup_500 because entries are ordered by the text of their names,
    ''' not by numeric value. Sup_57, Sup_60, Sup_63 and Sup_690 therefore sit after Sup_500. The
    ''' order in this file has no effect on lookups, which go by name only.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_106_Sup_57() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_57", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_60() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_60", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_63() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_63", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Sup_690 sorts after Sup_63 because its second character, 9, follows 3, not because 690 is
    ''' the larger number.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_106_Sup_690() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_690", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The word suffixes come after all the numeric ones, since digits sort before letters in
    ''' string order.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_106_Sup_Dual() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_Dual", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_Hi() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_Hi", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_106_Sup_IntAC comes before Sup_IntAC_LL and Sup_IntAC_LN because a name that is a
    ''' prefix of another sorts first. All three are looked up as whole, distinct keys.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_106_Sup_IntAC() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_IntAC", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_IntAC_LL() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_IntAC_LL", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_IntAC_LN() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_IntAC_LN", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Sup_Hi and Sup_Lo are single keys of their own. The numbered UniHi and UniLo entries below
    ''' are separate keys and are not built from these two.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_106_Sup_Lo() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_Lo", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_Ukn() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_Ukn", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_Uni() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_Uni", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The Uni entries come in two runs of three, Hi1 to Hi3 and Lo1 to Lo3. The digit is part of
    ''' the key text, so a caller choosing among them by number must map that number to the matching
    ''' property itself.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_106_Sup_UniHi1() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_UniHi1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_UniHi2() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_UniHi2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_UniHi3() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_UniHi3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_UniLo1() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_UniLo1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_UniLo2() As String
        Get
            Return ResourceManager.GetString("Res90_106_Sup_UniLo2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_106_Sup_UniLo3() As String
        Get
            ' Sup_UniLo3 ends the 106 group. The 107 group that follows uses its own Comm_ keys.
            Return ResourceManager.GetString("Res90_106_Sup_UniLo3", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Comm_232 and Comm_485 are key text, not numbers, and nothing here converts them. They sort
    ''' before the letter suffixes only because digits come before letters.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_107_Comm_232() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_232", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_485() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_485", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_CO() As String
        Get
            ' Comm_CO ends in the letter O. A digit zero in its place would name a different key.
            Return ResourceManager.GetString("Res90_107_Comm_CO", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_DB7() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_DB7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_Eth() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_Eth", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_107_Comm_EU, Res90_107_Comm_EUS and Res90_107_Comm_EUv2 are three distinct keys.
    ''' GetString matches the whole name, never a prefix, so the shorter key does not stand in for
    ''' the longer ones.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_107_Comm_EU() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_EU", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_EUS() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_EUS", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_EUv2() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_EUv2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_IR() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_IR", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_107_Comm_M has a one-letter suffix and is a complete key on its own. Longer names in
    ''' the group are never reached through it.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_107_Comm_M() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_M", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_107_Comm_No, Res90_108_Memo_No and Res90_109_Memo_No all end in No, yet they are three
    ''' separate entries, each with its own text.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_107_Comm_No() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_No", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_PB() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_PB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_USB() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_USB", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_Xp() As String
        Get
            ' Comm_Xp mixes upper and lower case. Only that exact spelling matches, unless the
            ' resource manager is set to ignore case.
            Return ResourceManager.GetString("Res90_107_Comm_Xp", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_107_Comm_ZW() As String
        Get
            Return ResourceManager.GetString("Res90_107_Comm_ZW", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' In string order, Memo_16 comes before Memo_2, 4 and 8. New entries in this group fall into
    ''' place by name, not by size.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_108_Memo_16() As String
        Get
            Return ResourceManager.GetString("Res90_108_Memo_16", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_108_Memo_2() As String
        Get
            Return ResourceManager.GetString("Res90_108_Memo_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_108_Memo_4() As String
        Get
            Return ResourceManager.GetString("Res90_108_Memo_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_108_Memo_8() As String
        Get
            Return ResourceManager.GetString("Res90_108_Memo_8", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_108_Memo_No and Res90_109_Memo_No below are different keys. Editing the text of one
    ''' does not change the other.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_108_Memo_No() As String
        Get
            Return ResourceManager.GetString("Res90_108_Memo_No", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The 109 group repeats memory sizes with a G after the digits. Its keys differ from those in
    ''' the 108 group, so Res90_108_Memo_16 and Res90_109_Memo_16G each need their own entry.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_109_Memo_16G() As String
        Get
            Return ResourceManager.GetString("Res90_109_Memo_16G", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_109_Memo_2G() As String
        Get
            Return ResourceManager.GetString("Res90_109_Memo_2G", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' String order puts 32G between 2G and 4G because the first characters decide: 2 sorts before
    ''' 3, and 3 before 4.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_109_Memo_32G() As String
        Get
            Return ResourceManager.GetString("Res90_109_Memo_32G", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_109_Memo_4G() As String
        Get
            Return ResourceManager.GetString("Res90_109_Memo_4G", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_109_Memo_8G() As String
        Get
            Return ResourceManager.GetString("Res90_109_Memo_8G", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Separate from Res90_108_Memo_No. Each group reads its own entry.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_109_Memo_No() As String
        Get
            Return ResourceManager.GetString("Res90_109_Memo_No", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The 110 group mixes one-digit and two-digit suffixes. The property chosen must match the
    ''' exact suffix text the caller means.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_110_InOut_0() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_0", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_110_InOut_0 and Res90_110_InOut_01 are separate keys. The leading zero is part of the
    ''' name and is not read as a number, so both can hold different texts.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_110_InOut_01() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_01", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_1() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_1", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' InOut_10 to InOut_15 come right after InOut_1 because a bare 1 sorts before 1 followed by
    ''' any digit, and all of these sort before 2.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_110_InOut_10() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_10", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_11() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_11", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_12() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_12", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_13() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_13", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_14() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_14", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_15() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_15", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' InOut_17 and InOut_18 still come before InOut_2 because their first digit, 1, sorts before
    ''' 2.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_110_InOut_17() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_17", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_18() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_18", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' InOut_2 comes before InOut_20 to InOut_26 because a name that is a prefix of another sorts
    ''' first.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_110_InOut_2() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_20() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_20", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_21() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_21", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_22() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_22", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_23() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_23", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_24() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_24", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_25() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_25", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_26() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_26", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' From InOut_3 to InOut_9 the suffixes are single digits again, so string order and numeric
    ''' order agree for this tail of the group.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_110_InOut_3() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_4() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_5() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_6() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_7() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_8() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_8", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_110_InOut_9() As String
        Get
            Return ResourceManager.GetString("Res90_110_InOut_9", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Keys in the 111 group carry a 4 before the underscore. Res90_111_InOut4_0 and
    ''' Res90_110_InOut_0 are therefore unrelated entries despite the similar names.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_111_InOut4_0() As String
        Get
            Return ResourceManager.GetString("Res90_111_InOut4_0", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_111_InOut4_1() As String
        Get
            Return ResourceManager.GetString("Res90_111_InOut4_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_111_InOut4_2() As String
        Get
            Return ResourceManager.GetString("Res90_111_InOut4_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_111_InOut4_3() As String
        Get
            Return ResourceManager.GetString("Res90_111_InOut4_3", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The 111 group's suffixes are 0, 1, 2, 3, 5 and 7. Each property reads only its own key, and
    ''' a suffix is never computed from another.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_111_InOut4_5() As String
        Get
            Return ResourceManager.GetString("Res90_111_InOut4_5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_111_InOut4_7() As String
        Get
            Return ResourceManager.GetString("Res90_111_InOut4_7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_112_IEC103() As String
        Get
            ' Res90_112_IEC103 keeps its digits and its upper-case letters as part of the key
            ' text. Both must survive any edit of the literal.
            Return ResourceManager.GetString("Res90_112_IEC103", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_112_Modbus() As String
        Get
            Return ResourceManager.GetString("Res90_112_Modbus", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_114_None and Res90_116_None are different keys with their own texts. Changing one
    ''' wording leaves the other as it was.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_114_None() As String
        Get
            Return ResourceManager.GetString("Res90_114_None", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_114_OFF() As String
        Get
            ' OFF is written in capitals in both the property and the key. Unless the resource
            ' manager ignores case, "Off" would be another key.
            Return ResourceManager.GetString("Res90_114_OFF", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Distinct from Res90_105_Lcd_ON, although both end in ON.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_114_ON() As String
        Get
            Return ResourceManager.GetString("Res90_114_ON", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Freq_1 to Freq_5 have single-digit suffixes, so their string order matches their numeric
    ''' order.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_115_Freq_1() As String
        Get
            Return ResourceManager.GetString("Res90_115_Freq_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_115_Freq_2() As String
        Get
            Return ResourceManager.GetString("Res90_115_Freq_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_115_Freq_3() As String
        Get
            Return ResourceManager.GetString("Res90_115_Freq_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_115_Freq_4() As String
        Get
            Return ResourceManager.GetString("Res90_115_Freq_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_115_Freq_5() As String
        Get
            Return ResourceManager.GetString("Res90_115_Freq_5", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_116_AND and Res90_116_OR return display text only. Nothing here evaluates them as
    ''' logical operators.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_116_AND() As String
        Get
            Return ResourceManager.GetString("Res90_116_AND", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_116_Limit1() As String
        Get
            ' Limit1 and Limit2 have no underscore before the digit, unlike Freq_1. The literal
            ' must keep that form for the key to match.
            Return ResourceManager.GetString("Res90_116_Limit1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_116_Limit2() As String
        Get
            Return ResourceManager.GetString("Res90_116_Limit2", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Separate from Res90_114_None. A text edited for one group does not carry over to this one.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_116_None() As String
        Get
            Return ResourceManager.GetString("Res90_116_None", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_116_OR() As String
        Get
            Return ResourceManager.GetString("Res90_116_OR", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The Res90_118 and Res90_119 groups each hold their own mode keys. A text placed under one
    ''' group number is not found through the other.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_118_Mode_Limit() As String
        Get
            Return ResourceManager.GetString("Res90_118_Mode_Limit", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_118_Mode_Manual() As String
        Get
            Return ResourceManager.GetString("Res90_118_Mode_Manual", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_118_Mode_NotCon() As String
        Get
            ' Res90_118_Mode_NotCon is stored exactly as written. The literal must match the
            ' resource entry character for character, abbreviation included.
            Return ResourceManager.GetString("Res90_118_Mode_NotCon", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_119_Mode_Normal() As String
        Get
            Return ResourceManager.GetString("Res90_119_Mode_Normal", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_119_Mode_Test() As String
        Get
            Return ResourceManager.GetString("Res90_119_Mode_Test", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Mode_TestPFC comes before Mode_TestQ because P sorts before Q. Both begin with Mode_Test,
    ''' yet they are distinct keys.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_119_Mode_TestPFC() As String
        Get
            Return ResourceManager.GetString("Res90_119_Mode_TestPFC", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_119_Mode_TestQ, Res90_119_Mode_TestQF and Res90_119_Mode_TestQFC are three separate
    ''' keys. The lookup is by whole name, so the shorter key never answers for a longer one.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_119_Mode_TestQ() As String
        Get
            Return ResourceManager.GetString("Res90_119_Mode_TestQ", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_119_Mode_TestQF() As String
        Get
            Return ResourceManager.GetString("Res90_119_Mode_TestQF", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_119_Mode_TestQFC() As String
        Get
            Return ResourceManager.GetString("Res90_119_Mode_TestQFC", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Temp_C and Temp_F have one-letter suffixes. Each property reads its own entry, and no
    ''' conversion of any value happens here.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_120_Temp_C() As String
        Get
            Return ResourceManager.GetString("Res90_120_Temp_C", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_120_Temp_F() As String
        Get
            Return ResourceManager.GetString("Res90_120_Temp_F", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_121_Dfmt_Eu() As String
        Get
            Return ResourceManager.GetString("Res90_121_Dfmt_Eu", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Dfmt_Us has a capital U and a lower-case s, while Res90_100_Lang_US uses two capitals. Each
    ''' literal must keep its own casing.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_121_Dfmt_Us() As String
        Get
            Return ResourceManager.GetString("Res90_121_Dfmt_Us", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The time zone entries follow string order of their names: 1, 10 to 19, 2, 20 to 29, 3, 30 to
    ''' 32, then 4 to 9. Only the full key links an entry to its text; position in this list means
    ''' nothing to the lookup.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_122_TimeZ_1() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_10() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_10", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_11() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_11", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_12() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_12", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_13() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_13", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_14() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_14", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_15() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_15", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_16() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_16", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_17() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_17", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_18() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_18", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_19() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_19", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' A caller mapping a zone number to a label must pick the property by its suffix. Counting
    ''' positions in this list would give TimeZ_10 as the second entry, not TimeZ_2.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_122_TimeZ_2() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_20() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_20", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_21() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_21", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_22() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_22", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_23() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_23", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_24() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_24", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_25() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_25", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_26() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_26", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_27() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_27", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_28() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_28", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_29() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_29", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_3() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_30() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_30", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_31() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_31", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_32() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_32", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_4() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_5() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_5", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_6() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_6", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_7() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_7", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_122_TimeZ_8() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_8", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' TimeZ_9 closes the 122 group. Its single digit sorts after every two-digit suffix here,
    ''' since 9 follows 1, 2 and 3.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_122_TimeZ_9() As String
        Get
            Return ResourceManager.GetString("Res90_122_TimeZ_9", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Like the other numbered groups, these follow string order: 1, 128, 16, 2, 256, 32, 4, 64, 8.
    ''' The suffix is part of the key text and is never parsed as a number here.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_125_Ref_1() As String
        Get
            Return ResourceManager.GetString("Res90_125_Ref_1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_125_Ref_128() As String
        Get
            Return ResourceManager.GetString("Res90_125_Ref_128", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_125_Ref_16() As String
        Get
            Return ResourceManager.GetString("Res90_125_Ref_16", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_125_Ref_2() As String
        Get
            Return ResourceManager.GetString("Res90_125_Ref_2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_125_Ref_256() As String
        Get
            Return ResourceManager.GetString("Res90_125_Ref_256", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_125_Ref_32() As String
        Get
            Return ResourceManager.GetString("Res90_125_Ref_32", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_125_Ref_4() As String
        Get
            Return ResourceManager.GetString("Res90_125_Ref_4", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_125_Ref_64() As String
        Get
            Return ResourceManager.GetString("Res90_125_Ref_64", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The Ref suffixes are the powers of two from 1 to 256. Each is a separate key, and no
    ''' property here combines or sums them.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_125_Ref_8() As String
        Get
            Return ResourceManager.GetString("Res90_125_Ref_8", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' This key uses the Har_ prefix, while the two following keys in the same 126 group use
    ''' HarCal_. Each property passes its own full name, so no shared prefix is assumed.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_126_Har_ShowFirst() As String
        Get
            ' Unlike the Ref entries, this key has a word suffix, so its place in the file says
            ' nothing about any numeric value.
            Return ResourceManager.GetString("Res90_126_Har_ShowFirst", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_126_HarCal_1H() As String
        Get
            Return ResourceManager.GetString("Res90_126_HarCal_1H", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_126_HarCal_RMS() As String
        Get
            Return ResourceManager.GetString("Res90_126_HarCal_RMS", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' The 127 group uses word suffixes, so its order in the file is alphabetical: Day, Man, Month,
    ''' Week, Year.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_127_Res_Day() As String
        Get
            Return ResourceManager.GetString("Res90_127_Res_Day", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_127_Res_Man() As String
        Get
            Return ResourceManager.GetString("Res90_127_Res_Man", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res_Man and Res_Month share their first letters but are separate keys, and GetString matches
    ''' only the full name.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_127_Res_Month() As String
        Get
            Return ResourceManager.GetString("Res90_127_Res_Month", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_127_Res_Week() As String
        Get
            Return ResourceManager.GetString("Res90_127_Res_Week", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_127_Res_Year() As String
        Get
            Return ResourceManager.GetString("Res90_127_Res_Year", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_128_Q_Cal_Del and Res90_128_Q_Cal_Std have two underscores after the group number. The
    ''' whole literal, underscores included, is the key.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_128_Q_Cal_Del() As String
        Get
            Return ResourceManager.GetString("Res90_128_Q_Cal_Del", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_128_Q_Cal_Std() As String
        Get
            Return ResourceManager.GetString("Res90_128_Q_Cal_Std", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_129_MapDef has no underscore between its words, unlike the Q_Cal keys. The literal
    ''' must match the resource entry exactly.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_129_MapDef() As String
        Get
            Return ResourceManager.GetString("Res90_129_MapDef", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' PhyInp1 to PhyInp4 end in a digit with no underscore. Each reads its own key, and none is
    ''' derived from another.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_129_PhyInp1() As String
        Get
            Return ResourceManager.GetString("Res90_129_PhyInp1", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_129_PhyInp2() As String
        Get
            Return ResourceManager.GetString("Res90_129_PhyInp2", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_129_PhyInp3() As String
        Get
            Return ResourceManager.GetString("Res90_129_PhyInp3", resourceCulture)
        End Get
    End Property
    
    Friend Shared ReadOnly Property Res90_129_PhyInp4() As String
        Get
            Return ResourceManager.GetString("Res90_129_PhyInp4", resourceCulture)
        End Get
    End Property
    
    ''' <summary>
    ''' Res90_129_PhyInpU1 is a key of its own and not a variant of Res90_129_PhyInp1. A mistyped U
    ''' reads the other entry without error.
    ''' </summary>
    Friend Shared ReadOnly Property Res90_129_PhyInpU1() As String
        Get
            ' Like every other property here, this accessor makes one GetString call with a
            ' literal key and resourceCulture. It keeps no cached copy and supplies no fallback
            ' text of its own.
            Return ResourceManager.GetString("Res90_129_PhyInpU1", resourceCulture)
        End Get
    End Property
    
End Class
