' Maps numbered XML elements of the annex type onto typed properties so that XmlSerializer can
' read and write them, storing each element as a Short or a Decimal in a backing field. Every
' value property is paired with a Boolean property of the same name plus Specified. The serializer
' writes an element only when its flag is True, and it sets the flag to True when it reads that
' element. Short and Decimal cannot be Nothing, so the flag is what tells an absent element apart
' from a real zero. Code that fills the object must set both members of each pair, in either
' order.
Imports System.Xml.Serialization

Partial Public Class AnexoCPCES2008Type
	
	''' <summary>
	''' A hyphenated element name cannot be a VB identifier, so XmlElement maps it to a property
	''' named by the same text with the hyphens removed: Q05A-C5013-1-2 becomes Q05AC501312.
	''' Renaming the property leaves the XML unchanged, but editing this string changes which
	''' element is read and written.
	''' </summary>
	<XmlElement("Q05A-C5013-1-2")>
	Public Property Q05AC501312() As Short
		Get
			' Returns the stored number even when the flag below is False. A freshly created
			' object answers 0 here, so code reading the object should test Q05AC501312Specified
			' before trusting a zero.
			Return Me.q05AC501312Field
		End Get
		Set
			' Stores any Short without a range or consistency check and leaves the Specified flag
			' untouched. Assigning 7 here on its own still keeps the element out of the serialized
			' XML.
			Me.q05AC501312Field = value
		End Set
	End Property
	
	''' <summary>
	''' XmlIgnore keeps this flag from appearing in the XML as data of its own. XmlSerializer still
	''' finds it by the Specified suffix and consults it before writing Q05A-C5013-1-2. A new
	''' instance starts with False, so nothing is written for this element until a caller sets True.
	''' </summary>
	<XmlIgnore()>
	Public Property Q05AC501312Specified() As Boolean
		Get
			' The serializer reads this getter while writing and calls the setter with True after
			' reading the element, so both accessors must stay public for the pattern to work in
			' both directions.
			Return Me.q05AC501312FieldSpecified
		End Get
		Set
			Me.q05AC501312FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' This is another Short element. On reading, text that is not an integer, or that falls
	''' outside -32768 to 32767, makes deserialization fail rather than being clipped to fit.
	''' </summary>
	<XmlElement("Q05A-C5013-1-3")>
	Public Property Q05AC501313() As Short
		Get
			Return Me.q05AC501313Field
		End Get
		Set
			Me.q05AC501313Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501313Specified() As Boolean
		Get
			Return Me.q05AC501313FieldSpecified
		End Get
		Set
			Me.q05AC501313FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' The serializer writes Decimal elements in invariant form with a period as the decimal
	''' separator. For example, 1234.5D with the flag True produces
	''' &lt;Q05A-C5013-2&gt;1234.5&lt;/Q05A-C5013-2&gt;, whatever the current culture is.
	''' </summary>
	<XmlElement("Q05A-C5013-2")>
	Public Property Q05AC50132() As Decimal
		Get
			Return Me.q05AC50132Field
		End Get
		Set
			Me.q05AC50132Field = value
		End Set
	End Property
	
	''' <summary>
	''' Reading Q05A-C5013-2 sets this flag to True. If the element is absent, the flag stays False
	''' and Q05AC50132 keeps 0D, which is how a missing amount is told apart from an explicit zero.
	''' </summary>
	<XmlIgnore()>
	Public Property Q05AC50132Specified() As Boolean
		Get
			Return Me.q05AC50132FieldSpecified
		End Get
		Set
			Me.q05AC50132FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' Zero is written only on request: 0D with the flag False writes nothing, while 0D with the
	''' flag True writes &lt;Q05A-C5013-3&gt;0&lt;/Q05A-C5013-3&gt;.
	''' </summary>
	<XmlElement("Q05A-C5013-3")>
	Public Property Q05AC50133() As Decimal
		Get
			Return Me.q05AC50133Field
		End Get
		Set
			Me.q05AC50133Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50133Specified() As Boolean
		Get
			Return Me.q05AC50133FieldSpecified
		End Get
		Set
			Me.q05AC50133FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' The trailing sub-number 5 becomes the last digit of the property name, so Q05A-C5013-5 maps
	''' to Q05AC50135.
	''' </summary>
	<XmlElement("Q05A-C5013-5")>
	Public Property Q05AC50135() As Decimal
		Get
			Return Me.q05AC50135Field
		End Get
		Set
			Me.q05AC50135Field = value
		End Set
	End Property
	
	''' <summary>
	''' Setting this flag to False after deserialization drops Q05A-C5013-5 from the next write
	''' while keeping the number in memory.
	''' </summary>
	<XmlIgnore()>
	Public Property Q05AC50135Specified() As Boolean
		Get
			Return Me.q05AC50135FieldSpecified
		End Get
		Set
			Me.q05AC50135FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' The C5014 group repeats the layout above: Short elements -1-1, -1-2 and -1-3, then Decimal
	''' elements -2, -3 and -5, each with its own flag. Setting C5014 values therefore never changes
	''' the C5013 fields or flags.
	''' </summary>
	<XmlElement("Q05A-C5014-1-1")>
	Public Property Q05AC501411() As Short
		Get
			Return Me.q05AC501411Field
		End Get
		Set
			Me.q05AC501411Field = value
		End Set
	End Property
	
	''' <summary>
	''' Worked pair: Q05AC501411 = 3 with this flag True serializes as
	''' &lt;Q05A-C5014-1-1&gt;3&lt;/Q05A-C5014-1-1&gt;. With the flag False the element is left out,
	''' and deserializing that XML gives back 0 with the flag False.
	''' </summary>
	<XmlIgnore()>
	Public Property Q05AC501411Specified() As Boolean
		Get
			Return Me.q05AC501411FieldSpecified
		End Get
		Set
			Me.q05AC501411FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5014-1-2")>
	Public Property Q05AC501412() As Short
		Get
			' Like every getter here, this is a plain read of the backing field with no
			' conversion, so the value seen is exactly the last one assigned or parsed.
			Return Me.q05AC501412Field
		End Get
		Set
			Me.q05AC501412Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501412Specified() As Boolean
		Get
			Return Me.q05AC501412FieldSpecified
		End Get
		Set
			Me.q05AC501412FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5014-1-3")>
	Public Property Q05AC501413() As Short
		Get
			Return Me.q05AC501413Field
		End Get
		Set
			Me.q05AC501413Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501413Specified() As Boolean
		Get
			Return Me.q05AC501413FieldSpecified
		End Get
		Set
			Me.q05AC501413FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' Decimal holds 28 to 29 significant digits without binary rounding. An amount read from
	''' Q05A-C5014-2 and written back keeps the same digits, including trailing zeros: 0.10 is
	''' written again as 0.10.
	''' </summary>
	<XmlElement("Q05A-C5014-2")>
	Public Property Q05AC50142() As Decimal
		Get
			Return Me.q05AC50142Field
		End Get
		Set
			Me.q05AC50142Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50142Specified() As Boolean
		Get
			Return Me.q05AC50142FieldSpecified
		End Get
		Set
			Me.q05AC50142FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5014-3")>
	Public Property Q05AC50143() As Decimal
		Get
			Return Me.q05AC50143Field
		End Get
		Set
			Me.q05AC50143Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50143Specified() As Boolean
		Get
			Return Me.q05AC50143FieldSpecified
		End Get
		Set
			Me.q05AC50143FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' The -5 Decimal of this group pairs with Q05AC50145Specified below, just as every other
	''' element here pairs with the flag of the matching name.
	''' </summary>
	<XmlElement("Q05A-C5014-5")>
	Public Property Q05AC50145() As Decimal
		Get
			Return Me.q05AC50145Field
		End Get
		Set
			Me.q05AC50145Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50145Specified() As Boolean
		Get
			Return Me.q05AC50145FieldSpecified
		End Get
		Set
			Me.q05AC50145FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' In Q05A-C5015-1-1 the two sub-numbers 1 and 1 run together to give the suffix 11. The -1-2
	''' and -1-3 elements likewise give the suffixes 12 and 13 below.
	''' </summary>
	<XmlElement("Q05A-C5015-1-1")>
	Public Property Q05AC501511() As Short
		Get
			Return Me.q05AC501511Field
		End Get
		Set
			Me.q05AC501511Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501511Specified() As Boolean
		Get
			Return Me.q05AC501511FieldSpecified
		End Get
		Set
			Me.q05AC501511FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5015-1-2")>
	Public Property Q05AC501512() As Short
		Get
			Return Me.q05AC501512Field
		End Get
		Set
			Me.q05AC501512Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501512Specified() As Boolean
		Get
			Return Me.q05AC501512FieldSpecified
		End Get
		Set
			Me.q05AC501512FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5015-1-3")>
	Public Property Q05AC501513() As Short
		Get
			Return Me.q05AC501513Field
		End Get
		Set
			Me.q05AC501513Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501513Specified() As Boolean
		Get
			Return Me.q05AC501513FieldSpecified
		End Get
		Set
			Me.q05AC501513FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' Reading &lt;Q05A-C5015-2&gt;-250.75&lt;/Q05A-C5015-2&gt; stores -250.75D here and sets
	''' Q05AC50152Specified to True. The setter has no sign check, so negative amounts pass through
	''' unchanged.
	''' </summary>
	<XmlElement("Q05A-C5015-2")>
	Public Property Q05AC50152() As Decimal
		Get
			Return Me.q05AC50152Field
		End Get
		Set
			Me.q05AC50152Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50152Specified() As Boolean
		Get
			Return Me.q05AC50152FieldSpecified
		End Get
		Set
			Me.q05AC50152FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5015-3")>
	Public Property Q05AC50153() As Decimal
		Get
			Return Me.q05AC50153Field
		End Get
		Set
			Me.q05AC50153Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50153Specified() As Boolean
		Get
			Return Me.q05AC50153FieldSpecified
		End Get
		Set
			Me.q05AC50153FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5015-5")>
	Public Property Q05AC50155() As Decimal
		Get
			Return Me.q05AC50155Field
		End Get
		Set
			Me.q05AC50155Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50155Specified() As Boolean
		Get
			Return Me.q05AC50155FieldSpecified
		End Get
		Set
			Me.q05AC50155FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' XmlSerializer maps only public properties that can be both read and written. Removing this
	''' Set would make the serializer skip Q05A-C5016-1-1 entirely instead of reading it.
	''' </summary>
	<XmlElement("Q05A-C5016-1-1")>
	Public Property Q05AC501611() As Short
		Get
			Return Me.q05AC501611Field
		End Get
		Set
			Me.q05AC501611Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501611Specified() As Boolean
		Get
			Return Me.q05AC501611FieldSpecified
		End Get
		Set
			Me.q05AC501611FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5016-1-2")>
	Public Property Q05AC501612() As Short
		Get
			Return Me.q05AC501612Field
		End Get
		Set
			Me.q05AC501612Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501612Specified() As Boolean
		Get
			Return Me.q05AC501612FieldSpecified
		End Get
		Set
			Me.q05AC501612FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5016-1-3")>
	Public Property Q05AC501613() As Short
		Get
			Return Me.q05AC501613Field
		End Get
		Set
			Me.q05AC501613Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501613Specified() As Boolean
		Get
			Return Me.q05AC501613FieldSpecified
		End Get
		Set
			Me.q05AC501613FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' An element written with an empty body, or with text that is not a number, fails to
	''' deserialize as Decimal. It is not read as 0D, so zero must be written as the digit itself.
	''' </summary>
	<XmlElement("Q05A-C5016-2")>
	Public Property Q05AC50162() As Decimal
		Get
			Return Me.q05AC50162Field
		End Get
		Set
			Me.q05AC50162Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50162Specified() As Boolean
		Get
			Return Me.q05AC50162FieldSpecified
		End Get
		Set
			Me.q05AC50162FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5016-3")>
	Public Property Q05AC50163() As Decimal
		Get
			Return Me.q05AC50163Field
		End Get
		Set
			Me.q05AC50163Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50163Specified() As Boolean
		Get
			Return Me.q05AC50163FieldSpecified
		End Get
		Set
			Me.q05AC50163FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5016-5")>
	Public Property Q05AC50165() As Decimal
		Get
			Return Me.q05AC50165Field
		End Get
		Set
			Me.q05AC50165Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50165Specified() As Boolean
		Get
			Return Me.q05AC50165FieldSpecified
		End Get
		Set
			Me.q05AC50165FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' Each property carries its own flag, so marking Q05A-C5017-1-1 as present says nothing about
	''' -1-2 or -1-3. A caller filling the whole group sets the three Short flags and the Decimal
	''' flags one by one.
	''' </summary>
	<XmlElement("Q05A-C5017-1-1")>
	Public Property Q05AC501711() As Short
		Get
			Return Me.q05AC501711Field
		End Get
		Set
			Me.q05AC501711Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501711Specified() As Boolean
		Get
			Return Me.q05AC501711FieldSpecified
		End Get
		Set
			Me.q05AC501711FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5017-1-2")>
	Public Property Q05AC501712() As Short
		Get
			Return Me.q05AC501712Field
		End Get
		Set
			Me.q05AC501712Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501712Specified() As Boolean
		Get
			Return Me.q05AC501712FieldSpecified
		End Get
		Set
			Me.q05AC501712FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5017-1-3")>
	Public Property Q05AC501713() As Short
		Get
			Return Me.q05AC501713Field
		End Get
		Set
			Me.q05AC501713Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501713Specified() As Boolean
		Get
			Return Me.q05AC501713FieldSpecified
		End Get
		Set
			Me.q05AC501713FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5017-2")>
	Public Property Q05AC50172() As Decimal
		Get
			Return Me.q05AC50172Field
		End Get
		Set
			Me.q05AC50172Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50172Specified() As Boolean
		Get
			Return Me.q05AC50172FieldSpecified
		End Get
		Set
			Me.q05AC50172FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5017-3")>
	Public Property Q05AC50173() As Decimal
		Get
			Return Me.q05AC50173Field
		End Get
		Set
			Me.q05AC50173Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50173Specified() As Boolean
		Get
			Return Me.q05AC50173FieldSpecified
		End Get
		Set
			Me.q05AC50173FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' Q05A-C5017-5 is stored as Decimal like the other -5 elements, and its flag must be True for
	''' the value to reach the output.
	''' </summary>
	<XmlElement("Q05A-C5017-5")>
	Public Property Q05AC50175() As Decimal
		Get
			Return Me.q05AC50175Field
		End Get
		Set
			Me.q05AC50175Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50175Specified() As Boolean
		Get
			Return Me.q05AC50175FieldSpecified
		End Get
		Set
			Me.q05AC50175FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' The C5018 group opens with the same three Short elements. Its Decimal elements in this block
	''' are -3 and -5.
	''' </summary>
	<XmlElement("Q05A-C5018-1-1")>
	Public Property Q05AC501811() As Short
		Get
			Return Me.q05AC501811Field
		End Get
		Set
			Me.q05AC501811Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501811Specified() As Boolean
		Get
			Return Me.q05AC501811FieldSpecified
		End Get
		Set
			Me.q05AC501811FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5018-1-2")>
	Public Property Q05AC501812() As Short
		Get
			Return Me.q05AC501812Field
		End Get
		Set
			Me.q05AC501812Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501812Specified() As Boolean
		Get
			Return Me.q05AC501812FieldSpecified
		End Get
		Set
			Me.q05AC501812FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5018-1-3")>
	Public Property Q05AC501813() As Short
		Get
			Return Me.q05AC501813Field
		End Get
		Set
			Me.q05AC501813Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501813Specified() As Boolean
		Get
			Return Me.q05AC501813FieldSpecified
		End Get
		Set
			Me.q05AC501813FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' The property suffix here goes straight from the 13 used above to 3, so Q05A-C5018-3 maps to
	''' Q05AC50183. Each name still follows the rule of dropping hyphens from the element string.
	''' </summary>
	<XmlElement("Q05A-C5018-3")>
	Public Property Q05AC50183() As Decimal
		Get
			Return Me.q05AC50183Field
		End Get
		Set
			Me.q05AC50183Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50183Specified() As Boolean
		Get
			Return Me.q05AC50183FieldSpecified
		End Get
		Set
			Me.q05AC50183FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5018-5")>
	Public Property Q05AC50185() As Decimal
		Get
			Return Me.q05AC50185Field
		End Get
		Set
			Me.q05AC50185Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50185Specified() As Boolean
		Get
			Return Me.q05AC50185FieldSpecified
		End Get
		Set
			Me.q05AC50185FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' C5019 has the same shape as C5018: Short elements -1-1 to -1-3, then Decimal -3 and -5, each
	''' gated by its own Specified flag.
	''' </summary>
	<XmlElement("Q05A-C5019-1-1")>
	Public Property Q05AC501911() As Short
		Get
			Return Me.q05AC501911Field
		End Get
		Set
			Me.q05AC501911Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501911Specified() As Boolean
		Get
			Return Me.q05AC501911FieldSpecified
		End Get
		Set
			Me.q05AC501911FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5019-1-2")>
	Public Property Q05AC501912() As Short
		Get
			Return Me.q05AC501912Field
		End Get
		Set
			Me.q05AC501912Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501912Specified() As Boolean
		Get
			Return Me.q05AC501912FieldSpecified
		End Get
		Set
			Me.q05AC501912FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5019-1-3")>
	Public Property Q05AC501913() As Short
		Get
			Return Me.q05AC501913Field
		End Get
		Set
			Me.q05AC501913Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC501913Specified() As Boolean
		Get
			Return Me.q05AC501913FieldSpecified
		End Get
		Set
			Me.q05AC501913FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' Q05AC50193 keeps 0D until it is assigned or read. With the flag still False, that zero never
	''' appears in the XML.
	''' </summary>
	<XmlElement("Q05A-C5019-3")>
	Public Property Q05AC50193() As Decimal
		Get
			Return Me.q05AC50193Field
		End Get
		Set
			Me.q05AC50193Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50193Specified() As Boolean
		Get
			Return Me.q05AC50193FieldSpecified
		End Get
		Set
			Me.q05AC50193FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5019-5")>
	Public Property Q05AC50195() As Decimal
		Get
			Return Me.q05AC50195Field
		End Get
		Set
			Me.q05AC50195Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50195Specified() As Boolean
		Get
			Return Me.q05AC50195FieldSpecified
		End Get
		Set
			Me.q05AC50195FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' C5020 has the same shape as C5018 and C5019. Its values and flags live in fields separate
	''' from theirs, so copying a group between objects means copying all ten properties, values and
	''' flags alike.
	''' </summary>
	<XmlElement("Q05A-C5020-1-1")>
	Public Property Q05AC502011() As Short
		Get
			Return Me.q05AC502011Field
		End Get
		Set
			Me.q05AC502011Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502011Specified() As Boolean
		Get
			Return Me.q05AC502011FieldSpecified
		End Get
		Set
			Me.q05AC502011FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5020-1-2")>
	Public Property Q05AC502012() As Short
		Get
			Return Me.q05AC502012Field
		End Get
		Set
			Me.q05AC502012Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502012Specified() As Boolean
		Get
			Return Me.q05AC502012FieldSpecified
		End Get
		Set
			Me.q05AC502012FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5020-1-3")>
	Public Property Q05AC502013() As Short
		Get
			Return Me.q05AC502013Field
		End Get
		Set
			Me.q05AC502013Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502013Specified() As Boolean
		Get
			Return Me.q05AC502013FieldSpecified
		End Get
		Set
			Me.q05AC502013FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5020-3")>
	Public Property Q05AC50203() As Decimal
		Get
			Return Me.q05AC50203Field
		End Get
		Set
			Me.q05AC50203Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50203Specified() As Boolean
		Get
			Return Me.q05AC50203FieldSpecified
		End Get
		Set
			Me.q05AC50203FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5020-5")>
	Public Property Q05AC50205() As Decimal
		Get
			Return Me.q05AC50205Field
		End Get
		Set
			Me.q05AC50205Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50205Specified() As Boolean
		Get
			Return Me.q05AC50205FieldSpecified
		End Get
		Set
			Me.q05AC50205FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' From C5021 on, the Decimal elements in this block are -2 and -5. The -2 element maps to a
	''' suffix ending in 2, as in Q05AC50212.
	''' </summary>
	<XmlElement("Q05A-C5021-1-1")>
	Public Property Q05AC502111() As Short
		Get
			Return Me.q05AC502111Field
		End Get
		Set
			Me.q05AC502111Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502111Specified() As Boolean
		Get
			Return Me.q05AC502111FieldSpecified
		End Get
		Set
			Me.q05AC502111FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5021-1-2")>
	Public Property Q05AC502112() As Short
		Get
			Return Me.q05AC502112Field
		End Get
		Set
			Me.q05AC502112Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502112Specified() As Boolean
		Get
			Return Me.q05AC502112FieldSpecified
		End Get
		Set
			Me.q05AC502112FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5021-1-3")>
	Public Property Q05AC502113() As Short
		Get
			Return Me.q05AC502113Field
		End Get
		Set
			Me.q05AC502113Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502113Specified() As Boolean
		Get
			Return Me.q05AC502113FieldSpecified
		End Get
		Set
			Me.q05AC502113FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' Reading Q05A-C5021-2 and then serializing without changes writes the element back, because
	''' deserialization has already set Q05AC50212Specified to True.
	''' </summary>
	<XmlElement("Q05A-C5021-2")>
	Public Property Q05AC50212() As Decimal
		Get
			Return Me.q05AC50212Field
		End Get
		Set
			Me.q05AC50212Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50212Specified() As Boolean
		Get
			Return Me.q05AC50212FieldSpecified
		End Get
		Set
			Me.q05AC50212FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5021-5")>
	Public Property Q05AC50215() As Decimal
		Get
			Return Me.q05AC50215Field
		End Get
		Set
			Me.q05AC50215Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50215Specified() As Boolean
		Get
			Return Me.q05AC50215FieldSpecified
		End Get
		Set
			Me.q05AC50215FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' C5022 follows the C5021 layout: three Short elements, then Decimal -2 and -5.
	''' </summary>
	<XmlElement("Q05A-C5022-1-1")>
	Public Property Q05AC502211() As Short
		Get
			Return Me.q05AC502211Field
		End Get
		Set
			Me.q05AC502211Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502211Specified() As Boolean
		Get
			Return Me.q05AC502211FieldSpecified
		End Get
		Set
			Me.q05AC502211FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5022-1-2")>
	Public Property Q05AC502212() As Short
		Get
			Return Me.q05AC502212Field
		End Get
		Set
			Me.q05AC502212Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502212Specified() As Boolean
		Get
			Return Me.q05AC502212FieldSpecified
		End Get
		Set
			Me.q05AC502212FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5022-1-3")>
	Public Property Q05AC502213() As Short
		Get
			Return Me.q05AC502213Field
		End Get
		Set
			Me.q05AC502213Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502213Specified() As Boolean
		Get
			Return Me.q05AC502213FieldSpecified
		End Get
		Set
			Me.q05AC502213FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5022-2")>
	Public Property Q05AC50222() As Decimal
		Get
			Return Me.q05AC50222Field
		End Get
		Set
			Me.q05AC50222Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50222Specified() As Boolean
		Get
			Return Me.q05AC50222FieldSpecified
		End Get
		Set
			Me.q05AC50222FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5022-5")>
	Public Property Q05AC50225() As Decimal
		Get
			Return Me.q05AC50225Field
		End Get
		Set
			Me.q05AC50225Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50225Specified() As Boolean
		Get
			Return Me.q05AC50225FieldSpecified
		End Get
		Set
			Me.q05AC50225FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' The C5023 group has the same layout. Its Short values are read and written as whole numbers
	''' with no decimal point.
	''' </summary>
	<XmlElement("Q05A-C5023-1-1")>
	Public Property Q05AC502311() As Short
		Get
			Return Me.q05AC502311Field
		End Get
		Set
			Me.q05AC502311Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502311Specified() As Boolean
		Get
			Return Me.q05AC502311FieldSpecified
		End Get
		Set
			Me.q05AC502311FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5023-1-2")>
	Public Property Q05AC502312() As Short
		Get
			Return Me.q05AC502312Field
		End Get
		Set
			Me.q05AC502312Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502312Specified() As Boolean
		Get
			Return Me.q05AC502312FieldSpecified
		End Get
		Set
			Me.q05AC502312FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5023-1-3")>
	Public Property Q05AC502313() As Short
		Get
			Return Me.q05AC502313Field
		End Get
		Set
			Me.q05AC502313Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502313Specified() As Boolean
		Get
			Return Me.q05AC502313FieldSpecified
		End Get
		Set
			Me.q05AC502313FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5023-2")>
	Public Property Q05AC50232() As Decimal
		Get
			Return Me.q05AC50232Field
		End Get
		Set
			Me.q05AC50232Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50232Specified() As Boolean
		Get
			Return Me.q05AC50232FieldSpecified
		End Get
		Set
			Me.q05AC50232FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5023-5")>
	Public Property Q05AC50235() As Decimal
		Get
			Return Me.q05AC50235Field
		End Get
		Set
			Me.q05AC50235Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50235Specified() As Boolean
		Get
			Return Me.q05AC50235FieldSpecified
		End Get
		Set
			Me.q05AC50235FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' C5024 repeats the same pattern. Every element name differs from the others only in its group
	''' and sub-numbers, so a mistyped digit in an attribute string silently maps to a different
	''' element.
	''' </summary>
	<XmlElement("Q05A-C5024-1-1")>
	Public Property Q05AC502411() As Short
		Get
			Return Me.q05AC502411Field
		End Get
		Set
			Me.q05AC502411Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502411Specified() As Boolean
		Get
			Return Me.q05AC502411FieldSpecified
		End Get
		Set
			Me.q05AC502411FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5024-1-2")>
	Public Property Q05AC502412() As Short
		Get
			Return Me.q05AC502412Field
		End Get
		Set
			Me.q05AC502412Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502412Specified() As Boolean
		Get
			Return Me.q05AC502412FieldSpecified
		End Get
		Set
			Me.q05AC502412FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5024-1-3")>
	Public Property Q05AC502413() As Short
		Get
			Return Me.q05AC502413Field
		End Get
		Set
			Me.q05AC502413Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502413Specified() As Boolean
		Get
			Return Me.q05AC502413FieldSpecified
		End Get
		Set
			Me.q05AC502413FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5024-2")>
	Public Property Q05AC50242() As Decimal
		Get
			Return Me.q05AC50242Field
		End Get
		Set
			Me.q05AC50242Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50242Specified() As Boolean
		Get
			Return Me.q05AC50242FieldSpecified
		End Get
		Set
			Me.q05AC50242FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5024-5")>
	Public Property Q05AC50245() As Decimal
		Get
			Return Me.q05AC50245Field
		End Get
		Set
			Me.q05AC50245Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50245Specified() As Boolean
		Get
			Return Me.q05AC50245FieldSpecified
		End Get
		Set
			Me.q05AC50245FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' For C5025, the same pairing rule holds: each value is emitted only when the Specified flag
	''' of the same name is True.
	''' </summary>
	<XmlElement("Q05A-C5025-1-1")>
	Public Property Q05AC502511() As Short
		Get
			Return Me.q05AC502511Field
		End Get
		Set
			Me.q05AC502511Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502511Specified() As Boolean
		Get
			Return Me.q05AC502511FieldSpecified
		End Get
		Set
			Me.q05AC502511FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5025-1-2")>
	Public Property Q05AC502512() As Short
		Get
			Return Me.q05AC502512Field
		End Get
		Set
			Me.q05AC502512Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502512Specified() As Boolean
		Get
			Return Me.q05AC502512FieldSpecified
		End Get
		Set
			Me.q05AC502512FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5025-1-3")>
	Public Property Q05AC502513() As Short
		Get
			Return Me.q05AC502513Field
		End Get
		Set
			Me.q05AC502513Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502513Specified() As Boolean
		Get
			Return Me.q05AC502513FieldSpecified
		End Get
		Set
			Me.q05AC502513FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5025-2")>
	Public Property Q05AC50252() As Decimal
		Get
			Return Me.q05AC50252Field
		End Get
		Set
			Me.q05AC50252Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50252Specified() As Boolean
		Get
			Return Me.q05AC50252FieldSpecified
		End Get
		Set
			Me.q05AC50252FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5025-5")>
	Public Property Q05AC50255() As Decimal
		Get
			Return Me.q05AC50255Field
		End Get
		Set
			Me.q05AC50255Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50255Specified() As Boolean
		Get
			Return Me.q05AC50255FieldSpecified
		End Get
		Set
			Me.q05AC50255FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' C5026 opens with the same three Short elements as the earlier groups, mapped to the suffixes
	''' 11, 12 and 13.
	''' </summary>
	<XmlElement("Q05A-C5026-1-1")>
	Public Property Q05AC502611() As Short
		Get
			Return Me.q05AC502611Field
		End Get
		Set
			Me.q05AC502611Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502611Specified() As Boolean
		Get
			Return Me.q05AC502611FieldSpecified
		End Get
		Set
			Me.q05AC502611FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5026-1-2")>
	Public Property Q05AC502612() As Short
		Get
			Return Me.q05AC502612Field
		End Get
		Set
			Me.q05AC502612Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502612Specified() As Boolean
		Get
			Return Me.q05AC502612FieldSpecified
		End Get
		Set
			Me.q05AC502612FieldSpecified = value
		End Set
	End Property
	
	<XmlElement("Q05A-C5026-1-3")>
	Public Property Q05AC502613() As Short
		Get
			Return Me.q05AC502613Field
		End Get
		Set
			Me.q05AC502613Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC502613Specified() As Boolean
		Get
			Return Me.q05AC502613FieldSpecified
		End Get
		Set
			Me.q05AC502613FieldSpecified = value
		End Set
	End Property
	
	''' <summary>
	''' Q05A-C5026-2 is a Decimal element, gated like the others by Q05AC50262Specified.
	''' </summary>
	<XmlElement("Q05A-C5026-2")>
	Public Property Q05AC50262() As Decimal
		Get
			Return Me.q05AC50262Field
		End Get
		Set
			' None of these accessors takes a lock, so one instance should not be filled or
			' serialized from several threads at once.
			Me.q05AC50262Field = value
		End Set
	End Property
	
	<XmlIgnore()>
	Public Property Q05AC50262Specified() As Boolean
		Get
			Return Me.q05AC50262FieldSpecified
		End Get
		Set
			Me.q05AC50262FieldSpecified = value
		End Set
	End Property
End Class
