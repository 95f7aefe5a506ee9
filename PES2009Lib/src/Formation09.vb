''' <summary>
''' Class containing a tactic data (Pes2009)
''' </summary>
Public Class Formation09

    ''' <summary>
    ''' This starts as a zero-length array (upper bound -1), so every property throws
    ''' IndexOutOfRangeException until TeamByte has been set. The highest offset any property
    ''' touches is &amp;H23A (570), so the record needs at least 571 bytes. A shorter array fails
    ''' only when a property past its end is used, so a partial record can look fine until one of
    ''' the later fields is touched.
    ''' </summary>
    Public formationData(-1) As Byte

    ''' <summary>
    ''' Assign this before any other property is read or written, because every property indexes the
    ''' array it receives.
    ''' </summary>
    Public WriteOnly Property TeamByte() As Byte()
        Set(ByVal value As Byte())
            ' The setter keeps the caller's array itself, not a copy, so every setter below writes
            ' straight into the caller's buffer and the caller sees each change at once. Bytes
            ' that no property maps stay exactly as they arrived, because nothing here rebuilds
            ' the record. Examples are &H17D–&H193, &H195, &H197–&H198 and their copies in the PA
            ' and PB blocks. There is no getter, so the caller must keep its own reference to the
            ' array in order to write it back.
            formationData = value
        End Set
    End Property

    ''' <summary>
    ''' Pes TeamID for formation attribution
    ''' </summary>
    Public Property TeamID() As Integer
        Get
            ' Reading widens the stored Byte to Integer, so a byte holding &HFF comes back as 255,
            ' not −1. No property caches a value. Each read looks at the array as it is at that
            ' moment, so a new array handed to TeamByte, or a direct write into formationData,
            ' shows up at the next read. If TeamByte was given Nothing, this read and every other
            ' one throws NullReferenceException rather than IndexOutOfRangeException.
            Return formationData(&H0)
        End Get
        Set(ByVal value As Integer)
            ' Every setter narrows an Integer into a single Byte. Under Visual Basic's default
            ' overflow checking, a value below 0 or above 255 raises OverflowException and the
            ' stored byte keeps its old value. Every getter therefore returns 0–255 and never a
            ' negative number. TeamID is one byte like every other field, so an ID above 255
            ' cannot be held at offset 0.
            formationData(&H0) = value
        End Set
    End Property

    ''' <summary>
    ''' Offsets 2 through &amp;H93, which is 146 bytes, sit between this byte and Po1, and no
    ''' property reads or writes them. Whatever the record holds there passes through every edit
    ''' made through this class unchanged.
    ''' </summary>
    Public Property IDActiv() As Integer
        Get
            ' This is the byte straight after TeamID at offset 1. Like TeamID, it holds only
            ' 0–255.
            Return formationData(&H1)
        End Get
        Set(ByVal value As Integer)
            ' This write touches only offset 1 and leaves TeamID at offset 0 as it was, so the two
            ' single-byte header fields can be set in either order without affecting each other.
            formationData(&H1) = value
        End Set
    End Property
    ''' <summary>
    ''' Po1–Po32 are 32 consecutive bytes from &amp;H94 through &amp;HB3, so PoN is at &amp;H93 + N;
    ''' for example, Po10 is at &amp;H9D and Po32 at &amp;HB3. Each property names its own offset,
    ''' so moving or removing one shifts none of the others.
    ''' </summary>
    Public Property Po1() As Integer
        Get
            ' Po1 is at decimal 148, so the whole Po run covers decimal 148 to 179. The byte is
            ' returned as stored, with no mapping or range check on the way out.
            Return formationData(&H94)
        End Get
        Set(ByVal value As Integer)
            ' Each setter writes exactly one element of the array. Po1 and its neighbour Po2 at
            ' &H95 can therefore be changed independently and in any order, and setting one never
            ' shifts or clears the other.
            formationData(&H94) = value
        End Set
    End Property
    ''' <summary>
    ''' By the &amp;H93 + N rule, N = 2 gives &amp;H93 + 2 = &amp;H95, the byte directly after Po1.
    ''' </summary>
    Public Property Po2() As Integer
        Get
            Return formationData(&H95)
        End Get
        Set(ByVal value As Integer)
            formationData(&H95) = value
        End Set
    End Property
    Public Property Po3() As Integer
        Get
            Return formationData(&H96)
        End Get
        Set(ByVal value As Integer)
            formationData(&H96) = value
        End Set
    End Property
    Public Property Po4() As Integer
        Get
            Return formationData(&H97)
        End Get
        Set(ByVal value As Integer)
            formationData(&H97) = value
        End Set
    End Property
    Public Property Po5() As Integer
        Get
            Return formationData(&H98)
        End Get
        Set(ByVal value As Integer)
            formationData(&H98) = value
        End Set
    End Property
    Public Property Po6() As Integer
        Get
            Return formationData(&H99)
        End Get
        Set(ByVal value As Integer)
            formationData(&H99) = value
        End Set
    End Property
    Public Property Po7() As Integer
        Get
            Return formationData(&H9A)
        End Get
        Set(ByVal value As Integer)
            formationData(&H9A) = value
        End Set
    End Property
    Public Property Po8() As Integer
        Get
            Return formationData(&H9B)
        End Get
        Set(ByVal value As Integer)
            formationData(&H9B) = value
        End Set
    End Property
    Public Property Po9() As Integer
        Get
            Return formationData(&H9C)
        End Get
        Set(ByVal value As Integer)
            formationData(&H9C) = value
        End Set
    End Property
    ''' <summary>
    ''' Worked through the rule, Po10 is &amp;H93 + 10 = &amp;H9D, which is decimal 157.
    ''' </summary>
    Public Property Po10() As Integer
        Get
            Return formationData(&H9D)
        End Get
        Set(ByVal value As Integer)
            formationData(&H9D) = value
        End Set
    End Property
    Public Property Po11() As Integer
        Get
            Return formationData(&H9E)
        End Get
        Set(ByVal value As Integer)
            formationData(&H9E) = value
        End Set
    End Property
    Public Property Po12() As Integer
        Get
            Return formationData(&H9F)
        End Get
        Set(ByVal value As Integer)
            formationData(&H9F) = value
        End Set
    End Property
    Public Property Po13() As Integer
        Get
            Return formationData(&HA0)
        End Get
        Set(ByVal value As Integer)
            formationData(&HA0) = value
        End Set
    End Property
    Public Property Po14() As Integer
        Get
            Return formationData(&HA1)
        End Get
        Set(ByVal value As Integer)
            formationData(&HA1) = value
        End Set
    End Property
    Public Property Po15() As Integer
        Get
            Return formationData(&HA2)
        End Get
        Set(ByVal value As Integer)
            formationData(&HA2) = value
        End Set
    End Property
    ''' <summary>
    ''' Po16 at &amp;HA3 closes the first sixteen bytes of the run, &amp;H94 to &amp;HA3. Po17 at
    ''' &amp;HA4 opens the second sixteen, which end at &amp;HB3.
    ''' </summary>
    Public Property Po16() As Integer
        Get
            Return formationData(&HA3)
        End Get
        Set(ByVal value As Integer)
            formationData(&HA3) = value
        End Set
    End Property
    Public Property Po17() As Integer
        Get
            Return formationData(&HA4)
        End Get
        Set(ByVal value As Integer)
            formationData(&HA4) = value
        End Set
    End Property
    Public Property Po18() As Integer
        Get
            Return formationData(&HA5)
        End Get
        Set(ByVal value As Integer)
            formationData(&HA5) = value
        End Set
    End Property
    Public Property Po19() As Integer
        Get
            Return formationData(&HA6)
        End Get
        Set(ByVal value As Integer)
            formationData(&HA6) = value
        End Set
    End Property
    Public Property Po20() As Integer
        Get
            Return formationData(&HA7)
        End Get
        Set(ByVal value As Integer)
            formationData(&HA7) = value
        End Set
    End Property
    Public Property Po21() As Integer
        Get
            Return formationData(&HA8)
        End Get
        Set(ByVal value As Integer)
            formationData(&HA8) = value
        End Set
    End Property
    Public Property Po22() As Integer
        Get
            Return formationData(&HA9)
        End Get
        Set(ByVal value As Integer)
            formationData(&HA9) = value
        End Set
    End Property
    Public Property Po23() As Integer
        Get
            Return formationData(&HAA)
        End Get
        Set(ByVal value As Integer)
            formationData(&HAA) = value
        End Set
    End Property
    Public Property Po24() As Integer
        Get
            Return formationData(&HAB)
        End Get
        Set(ByVal value As Integer)
            formationData(&HAB) = value
        End Set
    End Property
    Public Property Po25() As Integer
        Get
            Return formationData(&HAC)
        End Get
        Set(ByVal value As Integer)
            formationData(&HAC) = value
        End Set
    End Property
    Public Property Po26() As Integer
        Get
            Return formationData(&HAD)
        End Get
        Set(ByVal value As Integer)
            formationData(&HAD) = value
        End Set
    End Property
    Public Property Po27() As Integer
        Get
            Return formationData(&HAE)
        End Get
        Set(ByVal value As Integer)
            formationData(&HAE) = value
        End Set
    End Property
    Public Property Po28() As Integer
        Get
            Return formationData(&HAF)
        End Get
        Set(ByVal value As Integer)
            formationData(&HAF) = value
        End Set
    End Property
    Public Property Po29() As Integer
        Get
            Return formationData(&HB0)
        End Get
        Set(ByVal value As Integer)
            formationData(&HB0) = value
        End Set
    End Property
    Public Property Po30() As Integer
        Get
            Return formationData(&HB1)
        End Get
        Set(ByVal value As Integer)
            formationData(&HB1) = value
        End Set
    End Property
    Public Property Po31() As Integer
        Get
            Return formationData(&HB2)
        End Get
        Set(ByVal value As Integer)
            formationData(&HB2) = value
        End Set
    End Property
    ''' <summary>
    ''' Po32 at &amp;HB3, decimal 179, is the last byte of the run. The next 128 bytes, &amp;HB4
    ''' through &amp;H133, have no property, so ModifierPlanJeuB at &amp;H134 is the next byte the
    ''' class touches.
    ''' </summary>
    Public Property Po32() As Integer
        Get
            Return formationData(&HB3)
        End Get
        Set(ByVal value As Integer)
            formationData(&HB3) = value
        End Set
    End Property
    ''' <summary>
    ''' The four ModifierPlanJeu bytes run &amp;H134–&amp;H137 in the order B, A, X, Y, not
    ''' alphabetically. From there, single-byte settings follow with no gaps up to Capitaine at
    ''' &amp;H146, just before the first tactic block.
    ''' </summary>
    Public Property ModifierPlanJeuB() As Integer
        Get
            ' &H134 is decimal 308. A caller that treats these four bytes as a small array
            ' starting at &H134 has to use index 0 for B, 1 for A, 2 for X and 3 for Y.
            Return formationData(&H134)
        End Get
        Set(ByVal value As Integer)
            ' Like every setter here, this one changes a single byte in place. The other three
            ' ModifierPlanJeu bytes keep their values, so changing one of them never resets the
            ' rest.
            formationData(&H134) = value
        End Set
    End Property
    Public Property ModifierPlanJeuA() As Integer
        Get
            Return formationData(&H135)
        End Get
        Set(ByVal value As Integer)
            formationData(&H135) = value
        End Set
    End Property
    Public Property ModifierPlanJeuX() As Integer
        Get
            Return formationData(&H136)
        End Get
        Set(ByVal value As Integer)
            formationData(&H136) = value
        End Set
    End Property
    Public Property ModifierPlanJeuY() As Integer
        Get
            Return formationData(&H137)
        End Get
        Set(ByVal value As Integer)
            formationData(&H137) = value
        End Set
    End Property
    ''' <summary>
    ''' DebordAC is &amp;H134 + 4 = &amp;H138, the byte directly after ModifierPlanJeuY, with no gap
    ''' between them.
    ''' </summary>
    Public Property DebordAC() As Integer
        Get
            Return formationData(&H138)
        End Get
        Set(ByVal value As Integer)
            formationData(&H138) = value
        End Set
    End Property
    ''' <summary>
    ''' JoueurMontantAtt1, 2 and 3 are three consecutive bytes at &amp;H139, &amp;H13A and
    ''' &amp;H13B, so JoueurMontantAttN is at &amp;H138 + N. The setters do not tie the three values
    ''' together or compare them with each other.
    ''' </summary>
    Public Property JoueurMontantAtt1() As Integer
        Get
            Return formationData(&H139)
        End Get
        Set(ByVal value As Integer)
            formationData(&H139) = value
        End Set
    End Property
    Public Property JoueurMontantAtt2() As Integer
        Get
            Return formationData(&H13A)
        End Get
        Set(ByVal value As Integer)
            formationData(&H13A) = value
        End Set
    End Property
    Public Property JoueurMontantAtt3() As Integer
        Get
            Return formationData(&H13B)
        End Get
        Set(ByVal value As Integer)
            formationData(&H13B) = value
        End Set
    End Property
    ''' <summary>
    ''' SupportManetteMPJ at &amp;H13C and SupportManetteChgtAD at &amp;H13D are written on their
    ''' own. Setting them changes neither the ModifierPlanJeu bytes nor the ChgtADMatchAuto bytes
    ''' that follow at &amp;H13E.
    ''' </summary>
    Public Property SupportManetteMPJ() As Integer
        Get
            Return formationData(&H13C)
        End Get
        Set(ByVal value As Integer)
            formationData(&H13C) = value
        End Set
    End Property
    Public Property SupportManetteChgtAD() As Integer
        Get
            Return formationData(&H13D)
        End Get
        Set(ByVal value As Integer)
            formationData(&H13D) = value
        End Set
    End Property
    ''' <summary>
    ''' Change Momentum Home/Away In game
    ''' </summary>
    Public Property ChgtADMatchAuto() As Integer
        Get
            ' ChgtADMatchAuto at &H13E and ChgtADMatchAutoChangeFormation at &H13F are separate
            ' bytes. Setting one never changes the other.
            Return formationData(&H13E)
        End Get
        Set(ByVal value As Integer)
            formationData(&H13E) = value
        End Set
    End Property
    ''' <summary>
    ''' Change Momentum Home/Away If change Formation played
    ''' </summary>
    Public Property ChgtADMatchAutoChangeFormation() As Integer
        Get
            ' &H13F is the last of these single settings. The set-piece taker bytes begin straight
            ' after it at &H140.
            Return formationData(&H13F)
        End Get
        Set(ByVal value As Integer)
            formationData(&H13F) = value
        End Set
    End Property
    ''' <summary>
    ''' The set-piece takers FKL, FKS, FK2, CKL, CKR and Penalties, followed by Capitaine, are one
    ''' byte each at &amp;H140–&amp;H146. The setters do not compare the stored number against the
    ''' positions or against each other. The same value can be written to several of them, and any
    ''' 0–255 value is accepted.
    ''' </summary>
    Public Property FKL() As Integer
        Get
            ' FKL is at &H140, decimal 320. Counting on from it in the order FKL, FKS, FK2, CKL,
            ' CKR, Penalties, CKL falls at &H143 and Penalties at &H145.
            Return formationData(&H140)
        End Get
        Set(ByVal value As Integer)
            formationData(&H140) = value
        End Set
    End Property
    Public Property FKS() As Integer
        Get
            Return formationData(&H141)
        End Get
        Set(ByVal value As Integer)
            formationData(&H141) = value
        End Set
    End Property
    Public Property FK2() As Integer
        Get
            Return formationData(&H142)
        End Get
        Set(ByVal value As Integer)
            formationData(&H142) = value
        End Set
    End Property
    Public Property CKL() As Integer
        Get
            Return formationData(&H143)
        End Get
        Set(ByVal value As Integer)
            formationData(&H143) = value
        End Set
    End Property
    Public Property CKR() As Integer
        Get
            Return formationData(&H144)
        End Get
        Set(ByVal value As Integer)
            formationData(&H144) = value
        End Set
    End Property
    Public Property Penalties() As Integer
        Get
            Return formationData(&H145)
        End Get
        Set(ByVal value As Integer)
            formationData(&H145) = value
        End Set
    End Property
    Public Property Capitaine() As Integer
        Get
            ' Capitaine at &H146, decimal 326, is the byte right before the goalkeeper byte that
            ' opens the first tactic block at &H147. Capitaine, the takers and the other settings
            ' before &H147 have no PA or PB counterparts among the properties, so each of them
            ' exists once in the record.
            Return formationData(&H146)
        End Get
        Set(ByVal value As Integer)
            formationData(&H146) = value
        End Set
    End Property
    ''' <summary>
    ''' This is the first of three tactic blocks with the same layout, spaced 82 bytes (&amp;H52)
    ''' apart: this one from &amp;H147, the PA block from &amp;H199 and the PB block from &amp;H1EB.
    ''' A field's PA offset is its offset here plus &amp;H52, and its PB offset is its offset here
    ''' plus &amp;HA4. For example, PlayerPosition2X is at &amp;H148, PlayerPosition2XPA at
    ''' &amp;H19A and PlayerPosition2XPB at &amp;H1EC. An offset changed in one block has to be
    ''' changed the same way in the other two, or the three sets of properties stop lining up.
    ''' </summary>
    Public ReadOnly Property PlayerPositionGKXY() As Integer
        Get
            ' The goalkeeper has one byte here instead of an X/Y pair, and no setter. Through this
            ' class it can only be read. It changes only if the caller edits the shared array
            ' directly.
            Return formationData(&H147)
        End Get
    End Property
    ''' <summary>
    ''' Outfield players 2–11 store X then Y in back-to-back bytes. Player N's X is at &amp;H148 + 2
    ''' × (N − 2) and its Y is one byte later. For example, player 7 has X at &amp;H152 and Y at
    ''' &amp;H153, and player 11 has X at &amp;H15A and Y at &amp;H15B. The last pair ends
    ''' immediately before PlayerPositionGK at &amp;H15C.
    ''' </summary>
    Public Property PlayerPosition2X() As Integer
        Get
            ' &H148 is decimal 328. Reading X never reads Y at &H149, so getting a full coordinate
            ' takes two calls, one for each byte.
            Return formationData(&H148)
        End Get
        Set(ByVal value As Integer)
            ' Writing only X leaves Y at &H149 unchanged. Moving a player means writing both
            ' bytes, and code reading between the two writes sees the new X together with the old
            ' Y.
            formationData(&H148) = value
        End Set
    End Property
    Public Property PlayerPosition2Y() As Integer
        Get
            Return formationData(&H149)
        End Get
        Set(ByVal value As Integer)
            formationData(&H149) = value
        End Set
    End Property
    Public Property PlayerPosition3X() As Integer
        Get
            Return formationData(&H14A)
        End Get
        Set(ByVal value As Integer)
            formationData(&H14A) = value
        End Set
    End Property
    Public Property PlayerPosition3Y() As Integer
        Get
            Return formationData(&H14B)
        End Get
        Set(ByVal value As Integer)
            formationData(&H14B) = value
        End Set
    End Property
    ''' <summary>
    ''' By the X formula, player 4 gives &amp;H148 + 2 × 2 = &amp;H14C for X, with Y one byte later
    ''' at &amp;H14D.
    ''' </summary>
    Public Property PlayerPosition4X() As Integer
        Get
            Return formationData(&H14C)
        End Get
        Set(ByVal value As Integer)
            formationData(&H14C) = value
        End Set
    End Property
    Public Property PlayerPosition4Y() As Integer
        Get
            Return formationData(&H14D)
        End Get
        Set(ByVal value As Integer)
            formationData(&H14D) = value
        End Set
    End Property
    Public Property PlayerPosition5X() As Integer
        Get
            Return formationData(&H14E)
        End Get
        Set(ByVal value As Integer)
            formationData(&H14E) = value
        End Set
    End Property
    Public Property PlayerPosition5Y() As Integer
        Get
            Return formationData(&H14F)
        End Get
        Set(ByVal value As Integer)
            formationData(&H14F) = value
        End Set
    End Property
    ''' <summary>
    ''' For player 6, X is at &amp;H148 + 2 × 4 = &amp;H150 and Y at &amp;H151. Adding &amp;H52
    ''' gives its PA twin at &amp;H1A2, and adding &amp;HA4 gives its PB twin at &amp;H1F4.
    ''' </summary>
    Public Property PlayerPosition6X() As Integer
        Get
            Return formationData(&H150)
        End Get
        Set(ByVal value As Integer)
            formationData(&H150) = value
        End Set
    End Property
    Public Property PlayerPosition6Y() As Integer
        Get
            Return formationData(&H151)
        End Get
        Set(ByVal value As Integer)
            formationData(&H151) = value
        End Set
    End Property
    Public Property PlayerPosition7X() As Integer
        Get
            Return formationData(&H152)
        End Get
        Set(ByVal value As Integer)
            formationData(&H152) = value
        End Set
    End Property
    Public Property PlayerPosition7Y() As Integer
        Get
            Return formationData(&H153)
        End Get
        Set(ByVal value As Integer)
            formationData(&H153) = value
        End Set
    End Property
    Public Property PlayerPosition8X() As Integer
        Get
            Return formationData(&H154)
        End Get
        Set(ByVal value As Integer)
            formationData(&H154) = value
        End Set
    End Property
    Public Property PlayerPosition8Y() As Integer
        Get
            Return formationData(&H155)
        End Get
        Set(ByVal value As Integer)
            formationData(&H155) = value
        End Set
    End Property
    ''' <summary>
    ''' For player 9, X is at &amp;H148 + 2 × 7 = &amp;H148 + &amp;HE = &amp;H156, and Y is at
    ''' &amp;H157.
    ''' </summary>
    Public Property PlayerPosition9X() As Integer
        Get
            Return formationData(&H156)
        End Get
        Set(ByVal value As Integer)
            formationData(&H156) = value
        End Set
    End Property
    Public Property PlayerPosition9Y() As Integer
        Get
            Return formationData(&H157)
        End Get
        Set(ByVal value As Integer)
            formationData(&H157) = value
        End Set
    End Property
    Public Property PlayerPosition10X() As Integer
        Get
            Return formationData(&H158)
        End Get
        Set(ByVal value As Integer)
            formationData(&H158) = value
        End Set
    End Property
    Public Property PlayerPosition10Y() As Integer
        Get
            Return formationData(&H159)
        End Get
        Set(ByVal value As Integer)
            formationData(&H159) = value
        End Set
    End Property
    Public Property PlayerPosition11X() As Integer
        Get
            Return formationData(&H15A)
        End Get
        Set(ByVal value As Integer)
            formationData(&H15A) = value
        End Set
    End Property
    ''' <summary>
    ''' &amp;H15B is the last coordinate byte of the first block. Its PA copy is &amp;H15B +
    ''' &amp;H52 = &amp;H1AD, and its PB copy is &amp;H15B + &amp;HA4 = &amp;H1FF.
    ''' </summary>
    Public Property PlayerPosition11Y() As Integer
        Get
            Return formationData(&H15B)
        End Get
        Set(ByVal value As Integer)
            formationData(&H15B) = value
        End Set
    End Property
    'Home/Away classic players'
    Public Property PlayerPositionGK() As Integer
        Get
            ' This starts eleven one-byte entries, one per player with the goalkeeper first.
            ' PlayerPositionN is at &H15C + N − 1, so PlayerPosition7 is at &H162 and
            ' PlayerPosition11 at &H166. These bytes are separate from the coordinate bytes at
            ' &H147–&H15B, and writing one does not move the other.
            Return formationData(&H15C)
        End Get
        Set(ByVal value As Integer)
            ' This changes only the position byte at &H15C. The read-only goalkeeper byte at &H147
            ' is a different element and keeps its value.
            formationData(&H15C) = value
        End Set
    End Property
    ''' <summary>
    ''' PlayerPosition2, with no X or Y suffix, is the one-byte entry at &amp;H15D, not the
    ''' coordinate pair at &amp;H148 and &amp;H149. The names differ only by that suffix, so mixing
    ''' them up reads or writes a different part of the record without raising any error.
    ''' </summary>
    Public Property PlayerPosition2() As Integer
        Get
            Return formationData(&H15D)
        End Get
        Set(ByVal value As Integer)
            formationData(&H15D) = value
        End Set
    End Property
    Public Property PlayerPosition3() As Integer
        Get
            Return formationData(&H15E)
        End Get
        Set(ByVal value As Integer)
            formationData(&H15E) = value
        End Set
    End Property
    Public Property PlayerPosition4() As Integer
        Get
            Return formationData(&H15F)
        End Get
        Set(ByVal value As Integer)
            formationData(&H15F) = value
        End Set
    End Property
    Public Property PlayerPosition5() As Integer
        Get
            Return formationData(&H160)
        End Get
        Set(ByVal value As Integer)
            formationData(&H160) = value
        End Set
    End Property
    Public Property PlayerPosition6() As Integer
        Get
            Return formationData(&H161)
        End Get
        Set(ByVal value As Integer)
            formationData(&H161) = value
        End Set
    End Property
    Public Property PlayerPosition7() As Integer
        Get
            ' Worked through the formula, PlayerPosition7 is &H15C + 7 − 1 = &H162, which is
            ' decimal 354.
            Return formationData(&H162)
        End Get
        Set(ByVal value As Integer)
            formationData(&H162) = value
        End Set
    End Property
    Public Property PlayerPosition8() As Integer
        Get
            Return formationData(&H163)
        End Get
        Set(ByVal value As Integer)
            formationData(&H163) = value
        End Set
    End Property
    Public Property PlayerPosition9() As Integer
        Get
            Return formationData(&H164)
        End Get
        Set(ByVal value As Integer)
            formationData(&H164) = value
        End Set
    End Property
    Public Property PlayerPosition10() As Integer
        Get
            Return formationData(&H165)
        End Get
        Set(ByVal value As Integer)
            formationData(&H165) = value
        End Set
    End Property
    Public Property PlayerPosition11() As Integer
        Get
            ' &H166 is the last position byte in this block. The attack arrows start at &H167 with
            ' no unmapped byte in between.
            Return formationData(&H166)
        End Get
        Set(ByVal value As Integer)
            formationData(&H166) = value
        End Set
    End Property
    'Arrow direction
    Public Property AttackArrowGK() As Integer
        Get
            ' Attack arrows follow the position bytes in the same player order, goalkeeper first.
            ' AttackArrowN is at &H167 + N − 1, so AttackArrowGK is at &H167 and AttackArrow11 at
            ' &H171.
            Return formationData(&H167)
        End Get
        Set(ByVal value As Integer)
            ' Writing an attack arrow leaves the same player's defence arrow untouched. That byte
            ' sits eleven bytes later, at &H172 + N − 1.
            formationData(&H167) = value
        End Set
    End Property
    Public Property AttackArrow2() As Integer
        Get
            Return formationData(&H168)
        End Get
        Set(ByVal value As Integer)
            formationData(&H168) = value
        End Set
    End Property
    Public Property AttackArrow3() As Integer
        Get
            Return formationData(&H169)
        End Get
        Set(ByVal value As Integer)
            formationData(&H169) = value
        End Set
    End Property
    Public Property AttackArrow4() As Integer
        Get
            Return formationData(&H16A)
        End Get
        Set(ByVal value As Integer)
            formationData(&H16A) = value
        End Set
    End Property
    Public Property AttackArrow5() As Integer
        Get
            ' AttackArrow5 is &H167 + 5 − 1 = &H16B. Its PA twin is &H16B + &H52 = &H1BD, and its
            ' PB twin is &H16B + &HA4 = &H20F.
            Return formationData(&H16B)
        End Get
        Set(ByVal value As Integer)
            formationData(&H16B) = value
        End Set
    End Property
    Public Property AttackArrow6() As Integer
        Get
            Return formationData(&H16C)
        End Get
        Set(ByVal value As Integer)
            formationData(&H16C) = value
        End Set
    End Property
    Public Property AttackArrow7() As Integer
        Get
            Return formationData(&H16D)
        End Get
        Set(ByVal value As Integer)
            formationData(&H16D) = value
        End Set
    End Property
    Public Property AttackArrow8() As Integer
        Get
            Return formationData(&H16E)
        End Get
        Set(ByVal value As Integer)
            formationData(&H16E) = value
        End Set
    End Property
    Public Property AttackArrow9() As Integer
        Get
            Return formationData(&H16F)
        End Get
        Set(ByVal value As Integer)
            formationData(&H16F) = value
        End Set
    End Property
    Public Property AttackArrow10() As Integer
        Get
            Return formationData(&H170)
        End Get
        Set(ByVal value As Integer)
            formationData(&H170) = value
        End Set
    End Property
    Public Property AttackArrow11() As Integer
        Get
            ' &H171 is the last attack arrow byte. The defence arrows begin right after it at
            ' &H172.
            Return formationData(&H171)
        End Get
        Set(ByVal value As Integer)
            formationData(&H171) = value
        End Set
    End Property
    Public Property DefenceArrowGK() As Integer
        Get
            ' Defence arrows continue straight on at &H172 + N − 1, ending with DefenceArrow11 at
            ' &H17C. The next mapped byte is the strategy byte at &H194.
            Return formationData(&H172)
        End Get
        Set(ByVal value As Integer)
            formationData(&H172) = value
        End Set
    End Property
    ''' <summary>
    ''' For every player, DefenceArrowN is exactly eleven bytes (&amp;HB) after AttackArrowN.
    ''' DefenceArrow2 at &amp;H173 is therefore &amp;H168 + &amp;HB.
    ''' </summary>
    Public Property DefenceArrow2() As Integer
        Get
            Return formationData(&H173)
        End Get
        Set(ByVal value As Integer)
            formationData(&H173) = value
        End Set
    End Property
    Public Property DefenceArrow3() As Integer
        Get
            Return formationData(&H174)
        End Get
        Set(ByVal value As Integer)
            formationData(&H174) = value
        End Set
    End Property
    Public Property DefenceArrow4() As Integer
        Get
            Return formationData(&H175)
        End Get
        Set(ByVal value As Integer)
            formationData(&H175) = value
        End Set
    End Property
    Public Property DefenceArrow5() As Integer
        Get
            Return formationData(&H176)
        End Get
        Set(ByVal value As Integer)
            formationData(&H176) = value
        End Set
    End Property
    Public Property DefenceArrow6() As Integer
        Get
            Return formationData(&H177)
        End Get
        Set(ByVal value As Integer)
            formationData(&H177) = value
        End Set
    End Property
    Public Property DefenceArrow7() As Integer
        Get
            Return formationData(&H178)
        End Get
        Set(ByVal value As Integer)
            formationData(&H178) = value
        End Set
    End Property
    Public Property DefenceArrow8() As Integer
        Get
            ' Worked through the formula, DefenceArrow8 is &H172 + 8 − 1 = &H179.
            Return formationData(&H179)
        End Get
        Set(ByVal value As Integer)
            formationData(&H179) = value
        End Set
    End Property
    Public Property DefenceArrow9() As Integer
        Get
            Return formationData(&H17A)
        End Get
        Set(ByVal value As Integer)
            formationData(&H17A) = value
        End Set
    End Property
    Public Property DefenceArrow10() As Integer
        Get
            Return formationData(&H17B)
        End Get
        Set(ByVal value As Integer)
            formationData(&H17B) = value
        End Set
    End Property
    Public Property DefenceArrow11() As Integer
        Get
            ' &H17C, decimal 380, ends the per-player data of the first block. The following 23
            ' bytes, &H17D to &H193, have no property at all.
            Return formationData(&H17C)
        End Get
        Set(ByVal value As Integer)
            formationData(&H17C) = value
        End Set
    End Property
    Public Property StrategieEquipeLigneArriere() As Integer
        Get
            ' The two strategy bytes sit at &H194 and &H196, not side by side. &H195 between them
            ' is not mapped, and neither are &H197 and &H198 before the PA block starts at &H199.
            ' Together with &H17D–&H193, these bytes keep whatever the record already held.
            Return formationData(&H194)
        End Get
        Set(ByVal value As Integer)
            ' &H194 is decimal 404 and StrategieEquipeHorsJeu at &H196 is decimal 406. Because the
            ' two are two bytes apart, a loop stepping by one from &H194 would land on the
            ' unmapped &H195 first.
            formationData(&H194) = value
        End Set
    End Property
    Public Property StrategieEquipeHorsJeu() As Integer
        Get
            ' The copies of this byte in the other blocks follow the block offsets: &H196 + &H52 =
            ' &H1E8 for PA, and &H196 + &HA4 = &H23A for PB.
            Return formationData(&H196)
        End Get
        Set(ByVal value As Integer)
            formationData(&H196) = value
        End Set
    End Property
    'Home/Away one shot attack
    Public ReadOnly Property PlayerPositionGKXYPA() As Integer
        Get
            ' This is the PA copy of the block at &H147, shifted by &H52. The goalkeeper byte is
            ' at &H199 and has no setter, as in the first block. The X/Y pairs for players 2–11
            ' fill &H19A–&H1AD, so player N's X is at &H19A + 2 × (N − 2).
            Return formationData(&H199)
        End Get
    End Property
    ''' <summary>
    ''' &amp;H148 + &amp;H52 = &amp;H19A, which is decimal 410. This is the first writable byte of
    ''' the PA block, because the PA goalkeeper byte at &amp;H199 has no setter.
    ''' </summary>
    Public Property PlayerPosition2XPA() As Integer
        Get
            Return formationData(&H19A)
        End Get
        Set(ByVal value As Integer)
            formationData(&H19A) = value
        End Set
    End Property
    Public Property PlayerPosition2YPA() As Integer
        Get
            Return formationData(&H19B)
        End Get
        Set(ByVal value As Integer)
            formationData(&H19B) = value
        End Set
    End Property
    Public Property PlayerPosition3XPA() As Integer
        Get
            Return formationData(&H19C)
        End Get
        Set(ByVal value As Integer)
            formationData(&H19C) = value
        End Set
    End Property
    Public Property PlayerPosition3YPA() As Integer
        Get
            Return formationData(&H19D)
        End Get
        Set(ByVal value As Integer)
            formationData(&H19D) = value
        End Set
    End Property
    Public Property PlayerPosition4XPA() As Integer
        Get
            Return formationData(&H19E)
        End Get
        Set(ByVal value As Integer)
            formationData(&H19E) = value
        End Set
    End Property
    Public Property PlayerPosition4YPA() As Integer
        Get
            Return formationData(&H19F)
        End Get
        Set(ByVal value As Integer)
            formationData(&H19F) = value
        End Set
    End Property
    Public Property PlayerPosition5XPA() As Integer
        Get
            Return formationData(&H1A0)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1A0) = value
        End Set
    End Property
    Public Property PlayerPosition5YPA() As Integer
        Get
            Return formationData(&H1A1)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1A1) = value
        End Set
    End Property
    Public Property PlayerPosition6XPA() As Integer
        Get
            Return formationData(&H1A2)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1A2) = value
        End Set
    End Property
    Public Property PlayerPosition6YPA() As Integer
        Get
            Return formationData(&H1A3)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1A3) = value
        End Set
    End Property
    ''' <summary>
    ''' For player 7 in PA, X is at &amp;H19A + 2 × 5 = &amp;H1A4 and Y at &amp;H1A5. These are the
    ''' first block's &amp;H152 and &amp;H153 plus &amp;H52.
    ''' </summary>
    Public Property PlayerPosition7XPA() As Integer
        Get
            Return formationData(&H1A4)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1A4) = value
        End Set
    End Property
    Public Property PlayerPosition7YPA() As Integer
        Get
            Return formationData(&H1A5)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1A5) = value
        End Set
    End Property
    Public Property PlayerPosition8XPA() As Integer
        Get
            Return formationData(&H1A6)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1A6) = value
        End Set
    End Property
    Public Property PlayerPosition8YPA() As Integer
        Get
            Return formationData(&H1A7)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1A7) = value
        End Set
    End Property
    Public Property PlayerPosition9XPA() As Integer
        Get
            Return formationData(&H1A8)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1A8) = value
        End Set
    End Property
    Public Property PlayerPosition9YPA() As Integer
        Get
            Return formationData(&H1A9)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1A9) = value
        End Set
    End Property
    Public Property PlayerPosition10XPA() As Integer
        Get
            Return formationData(&H1AA)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1AA) = value
        End Set
    End Property
    Public Property PlayerPosition10YPA() As Integer
        Get
            Return formationData(&H1AB)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1AB) = value
        End Set
    End Property
    Public Property PlayerPosition11XPA() As Integer
        Get
            Return formationData(&H1AC)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1AC) = value
        End Set
    End Property
    Public Property PlayerPosition11YPA() As Integer
        Get
            Return formationData(&H1AD)
        End Get
        Set(ByVal value As Integer)
            ' &H1AD ends the PA coordinates. The PA position bytes start directly after at &H1AE,
            ' matching the first block, where &H15B is followed by &H15C.
            formationData(&H1AD) = value
        End Set
    End Property
    'Home/Away classic positions'
    Public Property PlayerPositionGKPA() As Integer
        Get
            ' PA position bytes are at &H1AE + N − 1 with the goalkeeper first. Each one is
            ' exactly &H52 past its counterpart at &H15C + N − 1.
            Return formationData(&H1AE)
        End Get
        Set(ByVal value As Integer)
            ' A change to a PA byte never alters the matching byte in the first block or in PB.
            ' The three copies are separate bytes, so a caller that wants them to agree has to
            ' write each one.
            formationData(&H1AE) = value
        End Set
    End Property
    Public Property PlayerPosition2PA() As Integer
        Get
            Return formationData(&H1AF)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1AF) = value
        End Set
    End Property
    Public Property PlayerPosition3PA() As Integer
        Get
            Return formationData(&H1B0)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1B0) = value
        End Set
    End Property
    Public Property PlayerPosition4PA() As Integer
        Get
            Return formationData(&H1B1)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1B1) = value
        End Set
    End Property
    Public Property PlayerPosition5PA() As Integer
        Get
            Return formationData(&H1B2)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1B2) = value
        End Set
    End Property
    Public Property PlayerPosition6PA() As Integer
        Get
            Return formationData(&H1B3)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1B3) = value
        End Set
    End Property
    Public Property PlayerPosition7PA() As Integer
        Get
            ' PlayerPosition7PA is &H1AE + 7 − 1 = &H1B4, the same as the first block's &H162 +
            ' &H52.
            Return formationData(&H1B4)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1B4) = value
        End Set
    End Property
    Public Property PlayerPosition8PA() As Integer
        Get
            Return formationData(&H1B5)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1B5) = value
        End Set
    End Property
    Public Property PlayerPosition9PA() As Integer
        Get
            Return formationData(&H1B6)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1B6) = value
        End Set
    End Property
    Public Property PlayerPosition10PA() As Integer
        Get
            Return formationData(&H1B7)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1B7) = value
        End Set
    End Property
    Public Property PlayerPosition11PA() As Integer
        Get
            ' &H1B8 is the last PA position byte. The PA attack arrows begin immediately after it
            ' at &H1B9.
            Return formationData(&H1B8)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1B8) = value
        End Set
    End Property
    'Arrow atk/def player direction home/away'
    Public Property AttackArrowGKPA() As Integer
        Get
            ' PA attack arrows fill &H1B9–&H1C3 and PA defence arrows fill &H1C4–&H1CE. Each is
            ' &H52 past the matching arrow that starts at &H167 or &H172.
            Return formationData(&H1B9)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1B9) = value
        End Set
    End Property
    Public Property AttackArrow2PA() As Integer
        Get
            Return formationData(&H1BA)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1BA) = value
        End Set
    End Property
    Public Property AttackArrow3PA() As Integer
        Get
            Return formationData(&H1BB)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1BB) = value
        End Set
    End Property
    Public Property AttackArrow4PA() As Integer
        Get
            Return formationData(&H1BC)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1BC) = value
        End Set
    End Property
    Public Property AttackArrow5PA() As Integer
        Get
            ' AttackArrow5PA is &H1B9 + 5 − 1 = &H1BD, which also equals AttackArrow5 at &H16B +
            ' &H52.
            Return formationData(&H1BD)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1BD) = value
        End Set
    End Property
    Public Property AttackArrow6PA() As Integer
        Get
            Return formationData(&H1BE)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1BE) = value
        End Set
    End Property
    Public Property AttackArrow7PA() As Integer
        Get
            Return formationData(&H1BF)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1BF) = value
        End Set
    End Property
    Public Property AttackArrow8PA() As Integer
        Get
            Return formationData(&H1C0)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1C0) = value
        End Set
    End Property
    Public Property AttackArrow9PA() As Integer
        Get
            Return formationData(&H1C1)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1C1) = value
        End Set
    End Property
    Public Property AttackArrow10PA() As Integer
        Get
            Return formationData(&H1C2)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1C2) = value
        End Set
    End Property
    Public Property AttackArrow11PA() As Integer
        Get
            ' &H1C3 is &H171 + &H52, the last PA attack arrow. DefenceArrowGKPA follows directly
            ' at &H1C4.
            Return formationData(&H1C3)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1C3) = value
        End Set
    End Property
    ''' <summary>
    ''' The PA defence arrows start eleven bytes after AttackArrowGKPA, just as &amp;H172 follows
    ''' &amp;H167 by &amp;HB in the first block. DefenceArrowNPA is therefore at &amp;H1C4 + N − 1.
    ''' </summary>
    Public Property DefenceArrowGKPA() As Integer
        Get
            Return formationData(&H1C4)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1C4) = value
        End Set
    End Property
    Public Property DefenceArrow2PA() As Integer
        Get
            Return formationData(&H1C5)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1C5) = value
        End Set
    End Property
    Public Property DefenceArrow3PA() As Integer
        Get
            Return formationData(&H1C6)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1C6) = value
        End Set
    End Property
    Public Property DefenceArrow4PA() As Integer
        Get
            Return formationData(&H1C7)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1C7) = value
        End Set
    End Property
    Public Property DefenceArrow5PA() As Integer
        Get
            Return formationData(&H1C8)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1C8) = value
        End Set
    End Property
    Public Property DefenceArrow6PA() As Integer
        Get
            Return formationData(&H1C9)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1C9) = value
        End Set
    End Property
    Public Property DefenceArrow7PA() As Integer
        Get
            Return formationData(&H1CA)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1CA) = value
        End Set
    End Property
    Public Property DefenceArrow8PA() As Integer
        Get
            Return formationData(&H1CB)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1CB) = value
        End Set
    End Property
    Public Property DefenceArrow9PA() As Integer
        Get
            Return formationData(&H1CC)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1CC) = value
        End Set
    End Property
    Public Property DefenceArrow10PA() As Integer
        Get
            Return formationData(&H1CD)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1CD) = value
        End Set
    End Property
    Public Property DefenceArrow11PA() As Integer
        Get
            ' &H1CE closes the PA per-player data. The 23 bytes from &H1CF to &H1E5 have no
            ' property, the same count as &H17D to &H193 in the first block.
            Return formationData(&H1CE)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1CE) = value
        End Set
    End Property
    ''' <summary>
    ''' ([Home/Away]High defensive line)
    ''' </summary>
    Public Property StrategieEquipeLigneArrierePA() As Integer
        Get
            ' This is &H194 + &H52. It pairs with StrategieEquipeHorsJeuPA at &H1E8, with &H1E7
            ' between them left unmapped, the same as &H195 in the first block.
            Return formationData(&H1E6)
        End Get
        Set(ByVal value As Integer)
            ' This writes only &H1E6, decimal 486. The PA strategy value is independent of the
            ' first block's byte at &H194, so each has to be set separately.
            formationData(&H1E6) = value
        End Set
    End Property
    Public Property StrategieEquipeHorsJeuPA() As Integer
        Get
            ' &H1E9 and &H1EA, between this byte and the PB block at &H1EB, are not mapped. They
            ' mirror &H197 and &H198 in the first block.
            Return formationData(&H1E8)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1E8) = value
        End Set
    End Property
    'Standard positions'
    Public ReadOnly Property PlayerPositionGKXYPB() As Integer
        Get
            ' The PB block starts here, &HA4 past the first block and &H52 past the PA block. The
            ' goalkeeper byte at &H1EB has no setter. The X/Y pairs fill &H1EC–&H1FF, so player
            ' N's X is at &H1EC + 2 × (N − 2).
            Return formationData(&H1EB)
        End Get
    End Property
    ''' <summary>
    ''' &amp;H148 + &amp;HA4 = &amp;H1EC, which is decimal 492. This is the first writable byte of
    ''' the PB block.
    ''' </summary>
    Public Property PlayerPosition2XPB() As Integer
        Get
            Return formationData(&H1EC)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1EC) = value
        End Set
    End Property
    Public Property PlayerPosition2YPB() As Integer
        Get
            Return formationData(&H1ED)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1ED) = value
        End Set
    End Property
    Public Property PlayerPosition3XPB() As Integer
        Get
            Return formationData(&H1EE)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1EE) = value
        End Set
    End Property
    Public Property PlayerPosition3YPB() As Integer
        Get
            Return formationData(&H1EF)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1EF) = value
        End Set
    End Property
    Public Property PlayerPosition4XPB() As Integer
        Get
            Return formationData(&H1F0)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1F0) = value
        End Set
    End Property
    Public Property PlayerPosition4YPB() As Integer
        Get
            Return formationData(&H1F1)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1F1) = value
        End Set
    End Property
    Public Property PlayerPosition5XPB() As Integer
        Get
            Return formationData(&H1F2)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1F2) = value
        End Set
    End Property
    Public Property PlayerPosition5YPB() As Integer
        Get
            Return formationData(&H1F3)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1F3) = value
        End Set
    End Property
    Public Property PlayerPosition6XPB() As Integer
        Get
            Return formationData(&H1F4)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1F4) = value
        End Set
    End Property
    Public Property PlayerPosition6YPB() As Integer
        Get
            Return formationData(&H1F5)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1F5) = value
        End Set
    End Property
    ''' <summary>
    ''' For player 7 in PB, X is at &amp;H1EC + 2 × 5 = &amp;H1F6 and Y at &amp;H1F7.
    ''' </summary>
    Public Property PlayerPosition7XPB() As Integer
        Get
            Return formationData(&H1F6)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1F6) = value
        End Set
    End Property
    Public Property PlayerPosition7YPB() As Integer
        Get
            Return formationData(&H1F7)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1F7) = value
        End Set
    End Property
    Public Property PlayerPosition8XPB() As Integer
        Get
            Return formationData(&H1F8)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1F8) = value
        End Set
    End Property
    Public Property PlayerPosition8YPB() As Integer
        Get
            Return formationData(&H1F9)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1F9) = value
        End Set
    End Property
    Public Property PlayerPosition9XPB() As Integer
        Get
            Return formationData(&H1FA)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1FA) = value
        End Set
    End Property
    Public Property PlayerPosition9YPB() As Integer
        Get
            Return formationData(&H1FB)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1FB) = value
        End Set
    End Property
    Public Property PlayerPosition10XPB() As Integer
        Get
            Return formationData(&H1FC)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1FC) = value
        End Set
    End Property
    Public Property PlayerPosition10YPB() As Integer
        Get
            Return formationData(&H1FD)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1FD) = value
        End Set
    End Property
    Public Property PlayerPosition11XPB() As Integer
        Get
            Return formationData(&H1FE)
        End Get
        Set(ByVal value As Integer)
            formationData(&H1FE) = value
        End Set
    End Property
    Public Property PlayerPosition11YPB() As Integer
        Get
            Return formationData(&H1FF)
        End Get
        Set(ByVal value As Integer)
            ' &H1FF is the last PB coordinate byte. The PB position bytes follow at &H200 with no
            ' gap, even though the offset crosses a round hex boundary there.
            formationData(&H1FF) = value
        End Set
    End Property
    Public Property PlayerPositionGKPB() As Integer
        Get
            ' PB position bytes are at &H200 + N − 1, goalkeeper first, ending with
            ' PlayerPosition11PB at &H20A. For example, PlayerPosition7PB is at &H206, which is
            ' &H162 + &HA4.
            Return formationData(&H200)
        End Get
        Set(ByVal value As Integer)
            ' Writing here changes only &H200. The PA byte at &H1AE and the first-block byte at
            ' &H15C stay as they were.
            formationData(&H200) = value
        End Set
    End Property
    Public Property PlayerPosition2PB() As Integer
        Get
            Return formationData(&H201)
        End Get
        Set(ByVal value As Integer)
            formationData(&H201) = value
        End Set
    End Property
    Public Property PlayerPosition3PB() As Integer
        Get
            Return formationData(&H202)
        End Get
        Set(ByVal value As Integer)
            formationData(&H202) = value
        End Set
    End Property
    Public Property PlayerPosition4PB() As Integer
        Get
            Return formationData(&H203)
        End Get
        Set(ByVal value As Integer)
            formationData(&H203) = value
        End Set
    End Property
    Public Property PlayerPosition5PB() As Integer
        Get
            Return formationData(&H204)
        End Get
        Set(ByVal value As Integer)
            formationData(&H204) = value
        End Set
    End Property
    Public Property PlayerPosition6PB() As Integer
        Get
            Return formationData(&H205)
        End Get
        Set(ByVal value As Integer)
            formationData(&H205) = value
        End Set
    End Property
    Public Property PlayerPosition7PB() As Integer
        Get
            Return formationData(&H206)
        End Get
        Set(ByVal value As Integer)
            formationData(&H206) = value
        End Set
    End Property
    Public Property PlayerPosition8PB() As Integer
        Get
            Return formationData(&H207)
        End Get
        Set(ByVal value As Integer)
            formationData(&H207) = value
        End Set
    End Property
    Public Property PlayerPosition9PB() As Integer
        Get
            Return formationData(&H208)
        End Get
        Set(ByVal value As Integer)
            formationData(&H208) = value
        End Set
    End Property
    Public Property PlayerPosition10PB() As Integer
        Get
            Return formationData(&H209)
        End Get
        Set(ByVal value As Integer)
            formationData(&H209) = value
        End Set
    End Property
    Public Property PlayerPosition11PB() As Integer
        Get
            ' PlayerPosition11PB is &H166 + &HA4 = &H20A, the last PB position byte before the PB
            ' attack arrows at &H20B.
            Return formationData(&H20A)
        End Get
        Set(ByVal value As Integer)
            formationData(&H20A) = value
        End Set
    End Property
    'Standard individual instructions'
    Public Property AttackArrowGKPB() As Integer
        Get
            ' PB attack arrows fill &H20B–&H215 and PB defence arrows fill &H216–&H220. They
            ' follow the same order as the first block, goalkeeper first.
            Return formationData(&H20B)
        End Get
        Set(ByVal value As Integer)
            formationData(&H20B) = value
        End Set
    End Property
    Public Property AttackArrow2PB() As Integer
        Get
            Return formationData(&H20C)
        End Get
        Set(ByVal value As Integer)
            formationData(&H20C) = value
        End Set
    End Property
    Public Property AttackArrow3PB() As Integer
        Get
            Return formationData(&H20D)
        End Get
        Set(ByVal value As Integer)
            formationData(&H20D) = value
        End Set
    End Property
    Public Property AttackArrow4PB() As Integer
        Get
            Return formationData(&H20E)
        End Get
        Set(ByVal value As Integer)
            formationData(&H20E) = value
        End Set
    End Property
    Public Property AttackArrow5PB() As Integer
        Get
            ' AttackArrow5PB is &H20B + 5 − 1 = &H20F, the same as &H16B + &HA4.
            Return formationData(&H20F)
        End Get
        Set(ByVal value As Integer)
            formationData(&H20F) = value
        End Set
    End Property
    Public Property AttackArrow6PB() As Integer
        Get
            Return formationData(&H210)
        End Get
        Set(ByVal value As Integer)
            formationData(&H210) = value
        End Set
    End Property
    Public Property AttackArrow7PB() As Integer
        Get
            Return formationData(&H211)
        End Get
        Set(ByVal value As Integer)
            formationData(&H211) = value
        End Set
    End Property
    Public Property AttackArrow8PB() As Integer
        Get
            Return formationData(&H212)
        End Get
        Set(ByVal value As Integer)
            formationData(&H212) = value
        End Set
    End Property
    Public Property AttackArrow9PB() As Integer
        Get
            Return formationData(&H213)
        End Get
        Set(ByVal value As Integer)
            formationData(&H213) = value
        End Set
    End Property
    Public Property AttackArrow10PB() As Integer
        Get
            Return formationData(&H214)
        End Get
        Set(ByVal value As Integer)
            formationData(&H214) = value
        End Set
    End Property
    Public Property AttackArrow11PB() As Integer
        Get
            Return formationData(&H215)
        End Get
        Set(ByVal value As Integer)
            formationData(&H215) = value
        End Set
    End Property
    ''' <summary>
    ''' &amp;H216 is &amp;H172 + &amp;HA4, eleven bytes after AttackArrowGKPB. DefenceArrowNPB is
    ''' therefore at &amp;H216 + N − 1.
    ''' </summary>
    Public Property DefenceArrowGKPB() As Integer
        Get
            Return formationData(&H216)
        End Get
        Set(ByVal value As Integer)
            formationData(&H216) = value
        End Set
    End Property
    Public Property DefenceArrow2PB() As Integer
        Get
            Return formationData(&H217)
        End Get
        Set(ByVal value As Integer)
            formationData(&H217) = value
        End Set
    End Property
    Public Property DefenceArrow3PB() As Integer
        Get
            Return formationData(&H218)
        End Get
        Set(ByVal value As Integer)
            formationData(&H218) = value
        End Set
    End Property
    Public Property DefenceArrow4PB() As Integer
        Get
            Return formationData(&H219)
        End Get
        Set(ByVal value As Integer)
            formationData(&H219) = value
        End Set
    End Property
    Public Property DefenceArrow5PB() As Integer
        Get
            Return formationData(&H21A)
        End Get
        Set(ByVal value As Integer)
            formationData(&H21A) = value
        End Set
    End Property
    Public Property DefenceArrow6PB() As Integer
        Get
            Return formationData(&H21B)
        End Get
        Set(ByVal value As Integer)
            formationData(&H21B) = value
        End Set
    End Property
    Public Property DefenceArrow7PB() As Integer
        Get
            Return formationData(&H21C)
        End Get
        Set(ByVal value As Integer)
            formationData(&H21C) = value
        End Set
    End Property
    Public Property DefenceArrow8PB() As Integer
        Get
            Return formationData(&H21D)
        End Get
        Set(ByVal value As Integer)
            formationData(&H21D) = value
        End Set
    End Property
    Public Property DefenceArrow9PB() As Integer
        Get
            Return formationData(&H21E)
        End Get
        Set(ByVal value As Integer)
            formationData(&H21E) = value
        End Set
    End Property
    Public Property DefenceArrow10PB() As Integer
        Get
            Return formationData(&H21F)
        End Get
        Set(ByVal value As Integer)
            formationData(&H21F) = value
        End Set
    End Property
    Public Property DefenceArrow11PB() As Integer
        Get
            ' &H220 ends the PB per-player data. Another 23 unmapped bytes, &H221 to &H237, come
            ' before the PB strategy byte at &H238.
            Return formationData(&H220)
        End Get
        Set(ByVal value As Integer)
            formationData(&H220) = value
        End Set
    End Property
    Public Property StrategieEquipeLigneArrierePB() As Integer
        Get
            ' The PB strategy bytes at &H238 and &H23A are the last bytes the class maps. &H23A is
            ' the highest offset used anywhere, which is what sets the 571-byte minimum record
            ' length.
            Return formationData(&H238)
        End Get
        Set(ByVal value As Integer)
            ' &H238 is decimal 568, the same as &H194 + &HA4. Changing it leaves the first-block
            ' and PA strategy bytes untouched.
            formationData(&H238) = value
        End Set
    End Property
    Public Property StrategieEquipeHorsJeuPB() As Integer
        Get
            ' &H239, between the two PB strategy bytes, is not mapped. Since &H23A is decimal 570,
            ' an array of exactly 571 bytes has this byte as its final element, and no property
            ' reaches beyond it.
            Return formationData(&H23A)
        End Get
        Set(ByVal value As Integer)
            ' On a record shorter than 571 bytes this write raises IndexOutOfRangeException and
            ' stores nothing. Writes already made at lower offsets of the same shared array stay
            ' in place, so a caller can end up with a partly updated record.
            formationData(&H23A) = value
        End Set
    End Property
End Class
