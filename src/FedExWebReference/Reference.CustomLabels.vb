' Holds the data types for the custom-label, document-format, customer-reference and
' delivery-window parts of a rate request, which XmlSerializer maps to and from XML in the rate
' service's v13 namespace. Each class is a plain set of private fields behind get/set properties
' with no checks, so whatever a caller assigns is serialized unchanged. The data nests as follows:
' CustomerSpecifiedLabelDetail holds a CustomLabelDetail, and that class's text, graphic, box and
' barcode entries each place themselves with CustomLabelPosition coordinates. Value-typed members
' come with an XmlIgnore'd ...Specified flag that decides whether the element is written, so
' callers set the value and then the flag. Reference-typed members are left out by leaving them
' Nothing.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace FedExWebReference
    
    ''' <summary>
    ''' Output settings for one custom document. The XmlType namespace has to match the one on the
    ''' sibling types, or its elements would be written in a different namespace from the request
    ''' around them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomDocumentDetail
        
        ''' <summary>
        ''' Format has no ...Specified partner, so the serializer writes it even when no one
        ''' assigned it, and then the enum's default (zero) member goes out.
        ''' </summary>
        Private formatField As ShippingDocumentFormat
        
        Private labelPrintingOrientationField As LabelPrintingOrientationType
        
        ''' <summary>
        ''' Starts False, so orientation stays out of the XML until a caller sets it True, whatever
        ''' LabelPrintingOrientation holds.
        ''' </summary>
        Private labelPrintingOrientationFieldSpecified As Boolean
        
        Private labelRotationField As LabelRotationType
        
        Private labelRotationFieldSpecified As Boolean
        
        Private specificationIdField As String
        
        Public Property Format() As ShippingDocumentFormat
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this alone changes nothing in the output; LabelPrintingOrientationSpecified
        ''' must also be True. Example: orientation set with the flag left False produces no
        ''' orientation element.
        ''' </summary>
        Public Property LabelPrintingOrientation() As LabelPrintingOrientationType
            Get
                Return Me.labelPrintingOrientationField
            End Get
            Set
                Me.labelPrintingOrientationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. When reading, the serializer sets it
        ''' True only if the element was present, so it tells a defaulted enum apart from a received
        ''' one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelPrintingOrientationSpecified() As Boolean
            Get
                Return Me.labelPrintingOrientationFieldSpecified
            End Get
            Set
                Me.labelPrintingOrientationFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rule as orientation: written only when LabelRotationSpecified is True.
        ''' </summary>
        Public Property LabelRotation() As LabelRotationType
            Get
                Return Me.labelRotationField
            End Get
            Set
                Me.labelRotationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LabelRotationSpecified() As Boolean
            Get
                Return Me.labelRotationFieldSpecified
            End Get
            Set
                Me.labelRotationFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A String, so it needs no flag; Nothing leaves the element out.
        ''' </summary>
        Public Property SpecificationId() As String
            Get
                Return Me.specificationIdField
            End Get
            Set
                Me.specificationIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs an image usage type with an image id. Each member is a value type with its own flag,
    ''' so either one can be sent without the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomerImageUsage
        
        Private typeField As CustomerImageUsageType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' ImageId has a ...Specified partner, which marks it as a value type that can't be left
        ''' out by being Nothing.
        ''' </summary>
        Private idField As ImageId
        
        Private idFieldSpecified As Boolean
        
        Public Property Type() As CustomerImageUsageType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        Public Property Id() As ImageId
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property IdSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs a reference kind with its text. Neither member has a flag: the kind is written even
    ''' when unset, while Value is dropped when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomerReference
        
        Private customerReferenceTypeField As CustomerReferenceType
        
        Private valueField As String
        
        ''' <summary>
        ''' The property has the same name as its enum type. Renaming either one changes the element
        ''' name the serializer writes.
        ''' </summary>
        Public Property CustomerReferenceType() As CustomerReferenceType
            Get
                Return Me.customerReferenceTypeField
            End Get
            Set
                Me.customerReferenceTypeField = value
            End Set
        End Property
        
        Public Property Value() As String
            Get
                Return Me.valueField
            End Get
            Set
                Me.valueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Root of the caller's label customization. CustomContent leads into CustomLabelDetail's
    ''' drawing entries, and the other members adjust the standard label content.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomerSpecifiedLabelDetail
        
        Private docTabContentField As DocTabContent
        
        Private customContentField As CustomLabelDetail
        
        ''' <summary>
        ''' Arrays with an XmlElement name are written as repeated sibling elements with no wrapper.
        ''' Example: two entries give two ConfigurableReferenceEntries elements, and Nothing or an
        ''' empty array gives none.
        ''' </summary>
        Private configurableReferenceEntriesField() As ConfigurableLabelReferenceEntry
        
        ''' <summary>
        ''' Each enum value in the array becomes its own MaskedData element, in array order.
        ''' Duplicates are written as they are.
        ''' </summary>
        Private maskedDataField() As LabelMaskableDataType
        
        Private secondaryBarcodeField As SecondaryBarcodeType
        
        ''' <summary>
        ''' Written only when this is True; SecondaryBarcode alone is not enough.
        ''' </summary>
        Private secondaryBarcodeFieldSpecified As Boolean
        
        Private termsAndConditionsLocalizationField As Localization
        
        ''' <summary>
        ''' The same repeated-element rule as ConfigurableReferenceEntries applies, one
        ''' AdditionalLabels element per array item.
        ''' </summary>
        Private additionalLabelsField() As AdditionalLabelsDetail
        
        ''' <summary>
        ''' Held as a String, but the schema type is nonNegativeInteger, so callers must supply
        ''' digit text such as "2". The setter does not check the text.
        ''' </summary>
        Private airWaybillSuppressionCountField As String
        
        Public Property DocTabContent() As DocTabContent
            Get
                Return Me.docTabContentField
            End Get
            Set
                Me.docTabContentField = value
            End Set
        End Property
        
        Public Property CustomContent() As CustomLabelDetail
            Get
                Return Me.customContentField
            End Get
            Set
                Me.customContentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ConfigurableReferenceEntries")>  _
        Public Property ConfigurableReferenceEntries() As ConfigurableLabelReferenceEntry()
            Get
                Return Me.configurableReferenceEntriesField
            End Get
            Set
                Me.configurableReferenceEntriesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("MaskedData")>  _
        Public Property MaskedData() As LabelMaskableDataType()
            Get
                Return Me.maskedDataField
            End Get
            Set
                Me.maskedDataField = value
            End Set
        End Property
        
        Public Property SecondaryBarcode() As SecondaryBarcodeType
            Get
                Return Me.secondaryBarcodeField
            End Get
            Set
                Me.secondaryBarcodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SecondaryBarcodeSpecified() As Boolean
            Get
                Return Me.secondaryBarcodeFieldSpecified
            End Get
            Set
                Me.secondaryBarcodeFieldSpecified = value
            End Set
        End Property
        
        Public Property TermsAndConditionsLocalization() As Localization
            Get
                Return Me.termsAndConditionsLocalizationField
            End Get
            Set
                Me.termsAndConditionsLocalizationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("AdditionalLabels")>  _
        Public Property AdditionalLabels() As AdditionalLabelsDetail()
            Get
                Return Me.additionalLabelsField
            End Get
            Set
                Me.additionalLabelsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType only tells the serializer which XML schema type the string is; it adds no range
        ''' check on assignment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property AirWaybillSuppressionCount() As String
            Get
                Return Me.airWaybillSuppressionCountField
            End Get
            Set
                Me.airWaybillSuppressionCountField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The drawing instructions for a fully custom label. The four entry arrays are independent,
    ''' and any of them may be Nothing. The serializer writes members in declaration order, so
    ''' reordering these properties changes the element order that the schema's sequence expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomLabelDetail
        
        Private coordinateUnitsField As CustomLabelCoordinateUnits
        
        ''' <summary>
        ''' CoordinateUnits is written only when this flag is True. Until then, the entries'
        ''' positions are sent with no units element.
        ''' </summary>
        Private coordinateUnitsFieldSpecified As Boolean
        
        Private textEntriesField() As CustomLabelTextEntry
        
        Private graphicEntriesField() As CustomLabelGraphicEntry
        
        Private boxEntriesField() As CustomLabelBoxEntry
        
        Private barcodeEntriesField() As CustomLabelBarcodeEntry
        
        Public Property CoordinateUnits() As CustomLabelCoordinateUnits
            Get
                Return Me.coordinateUnitsField
            End Get
            Set
                Me.coordinateUnitsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CoordinateUnitsSpecified() As Boolean
            Get
                Return Me.coordinateUnitsFieldSpecified
            End Get
            Set
                Me.coordinateUnitsFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each text entry becomes a TextEntries sibling element. The same pattern holds for the
        ''' graphic, box and barcode arrays below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("TextEntries")>  _
        Public Property TextEntries() As CustomLabelTextEntry()
            Get
                Return Me.textEntriesField
            End Get
            Set
                Me.textEntriesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("GraphicEntries")>  _
        Public Property GraphicEntries() As CustomLabelGraphicEntry()
            Get
                Return Me.graphicEntriesField
            End Get
            Set
                Me.graphicEntriesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("BoxEntries")>  _
        Public Property BoxEntries() As CustomLabelBoxEntry()
            Get
                Return Me.boxEntriesField
            End Get
            Set
                Me.boxEntriesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("BarcodeEntries")>  _
        Public Property BarcodeEntries() As CustomLabelBarcodeEntry()
            Get
                Return Me.barcodeEntriesField
            End Get
            Set
                Me.barcodeEntriesField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Places one graphic at a position. The graphic is named either by a printer-side id or by a
    ''' file name. Both are Strings that are dropped when Nothing, and nothing here stops a caller
    ''' from setting both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomLabelGraphicEntry
        
        Private positionField As CustomLabelPosition
        
        Private printerGraphicIdField As String
        
        Private fileGraphicFullNameField As String
        
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
            End Set
        End Property
        
        Public Property PrinterGraphicId() As String
            Get
                Return Me.printerGraphicIdField
            End Get
            Set
                Me.printerGraphicIdField = value
            End Set
        End Property
        
        Public Property FileGraphicFullName() As String
            Get
                Return Me.fileGraphicFullNameField
            End Get
            Set
                Me.fileGraphicFullNameField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An X/Y point that text, graphic and barcode entries share, and that boxes use twice. Both
    ''' values are strings carrying the schema's nonNegativeInteger type, for example X = "100", Y =
    ''' "50".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomLabelPosition
        
        Private xField As String
        
        Private yField As String
        
        ''' <summary>
        ''' The setter takes any text. Only digit strings fit the declared nonNegativeInteger type,
        ''' so a value such as "-5" breaks that rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property X() As String
            Get
                Return Me.xField
            End Get
            Set
                Me.xField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="nonNegativeInteger")>  _
        Public Property Y() As String
            Get
                Return Me.yField
            End Get
            Set
                Me.yField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One line of text placed on the label. Format and DataFields are plain strings, and this
    ''' class does not define how one relates to the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomLabelTextEntry
        
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        ''' <summary>
        ''' Each item is written as its own DataFields element, in array order.
        ''' </summary>
        Private dataFieldsField() As String
        
        Private thermalFontIdField As String
        
        Private fontNameField As String
        
        Private fontSizeField As String
        
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
            End Set
        End Property
        
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>  _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set
                Me.dataFieldsField = value
            End Set
        End Property
        
        Public Property ThermalFontId() As String
            Get
                Return Me.thermalFontIdField
            End Get
            Set
                Me.thermalFontIdField = value
            End Set
        End Property
        
        Public Property FontName() As String
            Get
                Return Me.fontNameField
            End Get
            Set
                Me.fontNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The schema type is positiveInteger, which excludes zero, so "10" fits and "0" does not.
        ''' The value is stored as text with no check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="positiveInteger")>  _
        Public Property FontSize() As String
            Get
                Return Me.fontSizeField
            End Get
            Set
                Me.fontSizeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A barcode placed on the label. Position, Format and DataFields work as in the text entry,
    ''' and three value-typed size and symbology members add their own ...Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomLabelBarcodeEntry
        
        Private positionField As CustomLabelPosition
        
        Private formatField As String
        
        Private dataFieldsField() As String
        
        ''' <summary>
        ''' An Integer can't be Nothing, so BarHeightSpecified decides whether it is sent. Example:
        ''' BarHeight = 80 with the flag False writes no BarHeight element.
        ''' </summary>
        Private barHeightField As Integer
        
        Private barHeightFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same flag rule as BarHeight: ThinBarWidthSpecified must be True for the width to be
        ''' written.
        ''' </summary>
        Private thinBarWidthField As Integer
        
        Private thinBarWidthFieldSpecified As Boolean
        
        ''' <summary>
        ''' Symbology is written only when BarcodeSymbologySpecified is True, so an unset flag sends
        ''' no symbology element at all rather than the enum's default member.
        ''' </summary>
        Private barcodeSymbologyField As BarcodeSymbologyType
        
        Private barcodeSymbologyFieldSpecified As Boolean
        
        Public Property Position() As CustomLabelPosition
            Get
                Return Me.positionField
            End Get
            Set
                Me.positionField = value
            End Set
        End Property
        
        Public Property Format() As String
            Get
                Return Me.formatField
            End Get
            Set
                Me.formatField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("DataFields")>  _
        Public Property DataFields() As String()
            Get
                Return Me.dataFieldsField
            End Get
            Set
                Me.dataFieldsField = value
            End Set
        End Property
        
        Public Property BarHeight() As Integer
            Get
                Return Me.barHeightField
            End Get
            Set
                Me.barHeightField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BarHeightSpecified() As Boolean
            Get
                Return Me.barHeightFieldSpecified
            End Get
            Set
                Me.barHeightFieldSpecified = value
            End Set
        End Property
        
        Public Property ThinBarWidth() As Integer
            Get
                Return Me.thinBarWidthField
            End Get
            Set
                Me.thinBarWidthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ThinBarWidthSpecified() As Boolean
            Get
                Return Me.thinBarWidthFieldSpecified
            End Get
            Set
                Me.thinBarWidthFieldSpecified = value
            End Set
        End Property
        
        Public Property BarcodeSymbology() As BarcodeSymbologyType
            Get
                Return Me.barcodeSymbologyField
            End Get
            Set
                Me.barcodeSymbologyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property BarcodeSymbologySpecified() As Boolean
            Get
                Return Me.barcodeSymbologyFieldSpecified
            End Get
            Set
                Me.barcodeSymbologyFieldSpecified = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A box given by two corner positions. Nothing here checks that TopLeftCorner lies above and
    ''' to the left of BottomRightCorner, or that either corner is set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomLabelBoxEntry
        
        Private topLeftCornerField As CustomLabelPosition
        
        Private bottomRightCornerField As CustomLabelPosition
        
        Public Property TopLeftCorner() As CustomLabelPosition
            Get
                Return Me.topLeftCornerField
            End Get
            Set
                Me.topLeftCornerField = value
            End Set
        End Property
        
        Public Property BottomRightCorner() As CustomLabelPosition
            Get
                Return Me.bottomRightCornerField
            End Get
            Set
                Me.bottomRightCornerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A requested delivery window: a window type plus a time, a date range or a date. Each
    ''' value-typed member has its own flag, and the range is dropped when Nothing. This class does
    ''' not enforce which members go with which type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fedex.com/ws/rate/v13")>  _
    Public Class CustomDeliveryWindowDetail
        
        Private typeField As CustomDeliveryWindowType
        
        Private typeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Serialized with the schema's time type, so only the time of day is written. Example: a
        ''' value holding 14:30 goes out as a time, and its date part is dropped.
        ''' </summary>
        Private requestTimeField As Date
        
        Private requestTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' DateRange is a reference type with no flag, so it is omitted only when left Nothing.
        ''' </summary>
        Private requestRangeField As DateRange
        
        ''' <summary>
        ''' Serialized with the schema's date type, so only the calendar date is written and any
        ''' time of day stored here is dropped.
        ''' </summary>
        Private requestDateField As Date
        
        Private requestDateFieldSpecified As Boolean
        
        Public Property Type() As CustomDeliveryWindowType
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property TypeSpecified() As Boolean
            Get
                Return Me.typeFieldSpecified
            End Get
            Set
                Me.typeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting RequestTime has no effect on the output unless RequestTimeSpecified is also
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="time")>  _
        Public Property RequestTime() As Date
            Get
                Return Me.requestTimeField
            End Get
            Set
                Me.requestTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestTimeSpecified() As Boolean
            Get
                Return Me.requestTimeFieldSpecified
            End Get
            Set
                Me.requestTimeFieldSpecified = value
            End Set
        End Property
        
        Public Property RequestRange() As DateRange
            Get
                Return Me.requestRangeField
            End Get
            Set
                Me.requestRangeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with RequestTime, RequestDateSpecified must be True for the date to be written. On
        ''' read, the flag shows whether the element arrived.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property RequestDate() As Date
            Get
                Return Me.requestDateField
            End Get
            Set
                Me.requestDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property RequestDateSpecified() As Boolean
            Get
                Return Me.requestDateFieldSpecified
            End Get
            Set
                Me.requestDateFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
