' Defines the data shapes that XmlSerializer writes to and reads from a web service's XML messages
' for contact address entries, weekly time sheets and paycheck journals; the classes only store
' values. A TimeSheet owns a TimeSheetTimeGridList, whose flattened array of TimeSheetTimeGrid
' rows each carry up to seven TimeEntry objects, one per weekday. A PaycheckJournal owns five list
' wrappers, each pairing an array of line objects with a replaceAll attribute that starts True.
' Each value-typed member has an XmlIgnore'd Specified flag, and a caller must set both value and
' flag before serializing or the value is silently dropped.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace netsuiteWS
    
    ''' <summary>
    ''' One address book entry: two default flags, a display label, a nested Address and an id. Its
    ''' XML type is qualified by a different namespace from the time and paycheck types below, so
    ''' the element it produces only matches the schema in that namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:relationships_2016_2.lists.webservices.netsuite.com")>  _
    Public Class ContactAddressbook
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so False here means either "not default" or "never set";
        ''' defaultShippingSpecified is what tells the serializer which one was meant.
        ''' </summary>
        Private defaultShippingField As Boolean
        
        ''' <summary>
        ''' Stays False on a new instance, so defaultShipping is left out of the XML until a caller
        ''' sets defaultShippingSpecified to True alongside the value.
        ''' </summary>
        Private defaultShippingFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pairing as the shipping flag: the stored value alone does not decide whether an
        ''' element is written.
        ''' </summary>
        Private defaultBillingField As Boolean
        
        ''' <summary>
        ''' Controls whether defaultBilling is serialized; the serializer sets it to True when a
        ''' defaultBilling element is present in incoming XML.
        ''' </summary>
        Private defaultBillingFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference type, so it needs no Specified flag; leaving it Nothing keeps the label
        ''' element out of the output.
        ''' </summary>
        Private labelField As String
        
        ''' <summary>
        ''' Nested object written as a child element with its own members inside; Nothing omits the
        ''' whole address.
        ''' </summary>
        Private addressbookAddressField As Address
        
        ''' <summary>
        ''' Unlike internalId on the other classes in this file, this one has no XmlAttribute, so it
        ''' is written as a child element rather than an attribute.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Setting this to True without also setting defaultShippingSpecified sends nothing; for
        ''' example defaultShipping = True with the flag still False produces no defaultShipping
        ''' element.
        ''' </summary>
        Public Property defaultShipping() As Boolean
            Get
                Return Me.defaultShippingField
            End Get
            Set
                Me.defaultShippingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire; XmlSerializer still recognises the
        ''' "Specified" suffix and uses it to decide whether defaultShipping is emitted, and sets it
        ''' to True on read when that element appears.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property defaultShippingSpecified() As Boolean
            Get
                Return Me.defaultShippingFieldSpecified
            End Get
            Set
                Me.defaultShippingFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read back after deserialization, a False here is only meaningful if
        ''' defaultBillingSpecified is True.
        ''' </summary>
        Public Property defaultBilling() As Boolean
            Get
                Return Me.defaultBillingField
            End Get
            Set
                Me.defaultBillingField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set to True in the same step as defaultBilling for the value to travel.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property defaultBillingSpecified() As Boolean
            Get
                Return Me.defaultBillingFieldSpecified
            End Get
            Set
                Me.defaultBillingFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string passthrough; an empty string is still written as an empty element, unlike
        ''' Nothing.
        ''' </summary>
        Public Property label() As String
            Get
                Return Me.labelField
            End Get
            Set
                Me.labelField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the same Address instance that was stored, so changes made through the returned
        ''' object change this entry.
        ''' </summary>
        Public Property addressbookAddress() As Address
            Get
                Return Me.addressbookAddressField
            End Get
            Set
                Me.addressbookAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an element, not an attribute, because no XmlAttribute is applied here.
        ''' </summary>
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A weekly time sheet record deriving from Record: who it is for, the date range, a total,
    ''' approval and subsidiary references, the grid of daily entries and custom fields. References
    ''' are optional by being Nothing; the two dates rely on Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeSheet
        Inherits Record
        
        ''' <summary>
        ''' Optional form reference; Nothing leaves the element out.
        ''' </summary>
        Private customFormField As RecordRef
        
        ''' <summary>
        ''' Reference to the employee the sheet belongs to, sent as a nested element when set.
        ''' </summary>
        Private employeeField As RecordRef
        
        ''' <summary>
        ''' Defaults to Date.MinValue on a new instance; that value is never sent unless
        ''' startDateFieldSpecified is True.
        ''' </summary>
        Private startDateField As Date
        
        ''' <summary>
        ''' Gatekeeper for startDate; False on construction.
        ''' </summary>
        Private startDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same rule as startDate: written only when endDateFieldSpecified is True.
        ''' </summary>
        Private endDateField As Date
        
        ''' <summary>
        ''' Gatekeeper for endDate; starts False.
        ''' </summary>
        Private endDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Total hours held as a Duration object with no Specified flag, so presence is decided by
        ''' whether it is Nothing.
        ''' </summary>
        Private totalHoursField As Duration
        
        ''' <summary>
        ''' Approval state carried as a record reference rather than a code or enum, so it is set by
        ''' pointing at another record.
        ''' </summary>
        Private approvalStatusField As RecordRef
        
        Private subsidiaryField As RecordRef
        
        ''' <summary>
        ''' Holds the wrapper object, not the rows themselves; the rows live in
        ''' TimeSheetTimeGridList.timeSheetTimeGrid.
        ''' </summary>
        Private timeGridListField As TimeSheetTimeGridList
        
        ''' <summary>
        ''' Array of custom field values; Nothing omits the customFieldList wrapper entirely.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Written as an XML attribute on the time sheet element; Nothing leaves the attribute off.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Also written as an attribute, so both ids can appear together on one element.
        ''' </summary>
        Private externalIdField As String
        
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        Public Property employee() As RecordRef
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a date here is not enough to send it; for a week starting on a given Sunday,
        ''' set startDate to that date and startDateSpecified to True, otherwise the element is
        ''' skipped.
        ''' </summary>
        Public Property startDate() As Date
            Get
                Return Me.startDateField
            End Get
            Set
                Me.startDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore hides this flag from the XML; the serializer reads it to decide on startDate
        ''' and sets it to True on read when a startDate element arrives.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property startDateSpecified() As Boolean
            Get
                Return Me.startDateFieldSpecified
            End Get
            Set
                Me.startDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like startDate, this value travels only with its flag set.
        ''' </summary>
        Public Property endDate() As Date
            Get
                Return Me.endDateField
            End Get
            Set
                Me.endDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this before trusting endDate after deserialization; when False, endDate still
        ''' holds Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property endDateSpecified() As Boolean
            Get
                Return Me.endDateFieldSpecified
            End Get
            Set
                Me.endDateFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' No paired flag: setting a Duration object sends it, leaving Nothing omits it.
        ''' </summary>
        Public Property totalHours() As Duration
            Get
                Return Me.totalHoursField
            End Get
            Set
                Me.totalHoursField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional reference; Nothing means no approvalStatus element.
        ''' </summary>
        Public Property approvalStatus() As RecordRef
            Get
                Return Me.approvalStatusField
            End Get
            Set
                Me.approvalStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Optional subsidiary reference, serialized as a nested element when present.
        ''' </summary>
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this replaces the whole wrapper object, including its replaceAll flag, so
        ''' building a fresh TimeSheetTimeGridList resets replaceAll to True unless changed.
        ''' </summary>
        Public Property timeGridList() As TimeSheetTimeGridList
            Get
                Return Me.timeGridListField
            End Get
            Set
                Me.timeGridListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a customFieldList wrapper containing one customField element per array
        ''' entry, in the core platform namespace; IsNullable False means Nothing entries in the
        ''' array are skipped instead of being written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute places this on the time sheet element itself instead of as a child element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sits next to internalId as a second attribute on the same element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper around the time grid rows plus a replaceAll attribute; the rows are written as
    ''' repeated sibling elements directly inside this wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeSheetTimeGridList
        
        ''' <summary>
        ''' Nothing and an empty array both result in no row elements being written.
        ''' </summary>
        Private timeSheetTimeGridField() As TimeSheetTimeGrid
        
        ''' <summary>
        ''' Initialized to True, which is also the DefaultValue below, so a new instance sends no
        ''' replaceAll attribute at all.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' XmlElement on an array flattens it: each row becomes a timeSheetTimeGrid element
        ''' directly under the list element, with no extra array wrapper; three rows give three
        ''' sibling elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("timeSheetTimeGrid")>  _
        Public Property timeSheetTimeGrid() As TimeSheetTimeGrid()
            Get
                Return Me.timeSheetTimeGridField
            End Get
            Set
                Me.timeSheetTimeGridField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the value equals DefaultValue(True), XmlSerializer omits the attribute when True
        ''' and writes replaceAll="false" only when set False; on read, an absent attribute leaves
        ''' the initializer's True in place.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One row of the weekly grid with a TimeEntry slot for each day; any day left Nothing is
    ''' omitted from the row.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeSheetTimeGrid
        
        ''' <summary>
        ''' Each day slot holds a full TimeEntry, not just an hour count, so every day can carry its
        ''' own customer, item and billing details.
        ''' </summary>
        Private sundayField As TimeEntry
        
        ''' <summary>
        ''' Independent of the other days; setting Monday does not create entries for the rest of
        ''' the week.
        ''' </summary>
        Private mondayField As TimeEntry
        
        Private tuesdayField As TimeEntry
        
        Private wednesdayField As TimeEntry
        
        Private thursdayField As TimeEntry
        
        Private fridayField As TimeEntry
        
        ''' <summary>
        ''' Last of the seven slots; a row with all seven Nothing still serializes as an empty
        ''' timeSheetTimeGrid element.
        ''' </summary>
        Private saturdayField As TimeEntry
        
        ''' <summary>
        ''' XmlSerializer writes elements in member declaration order, so days go out Sunday through
        ''' Saturday; reordering these properties changes the element order the receiving schema
        ''' sees.
        ''' </summary>
        Public Property sunday() As TimeEntry
            Get
                Return Me.sundayField
            End Get
            Set
                Me.sundayField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored TimeEntry instance itself, so edits through it affect this row.
        ''' </summary>
        Public Property monday() As TimeEntry
            Get
                Return Me.mondayField
            End Get
            Set
                Me.mondayField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here means no tuesday element in this row.
        ''' </summary>
        Public Property tuesday() As TimeEntry
            Get
                Return Me.tuesdayField
            End Get
            Set
                Me.tuesdayField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same behavior as the other day slots: presence is decided by Nothing.
        ''' </summary>
        Public Property wednesday() As TimeEntry
            Get
                Return Me.wednesdayField
            End Get
            Set
                Me.wednesdayField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning the same TimeEntry object to two days makes both slots share one instance.
        ''' </summary>
        Public Property thursday() As TimeEntry
            Get
                Return Me.thursdayField
            End Get
            Set
                Me.thursdayField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as given; no validation ties the entry's date or hours to this weekday.
        ''' </summary>
        Public Property friday() As TimeEntry
            Get
                Return Me.fridayField
            End Get
            Set
                Me.fridayField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Final day in both declaration and serialized order.
        ''' </summary>
        Public Property saturday() As TimeEntry
            Get
                Return Me.saturdayField
            End Get
            Set
                Me.saturdayField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single time entry record deriving from Record: hours plus the customer, item, payroll and
    ''' accounting references and billing settings for that piece of work. Many members are value
    ''' types, each paired with a Specified flag that must be set for the value to be sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class TimeEntry
        Inherits Record
        
        ''' <summary>
        ''' Duration object without a paired flag, so it is sent whenever it is not Nothing.
        ''' </summary>
        Private hoursField As Duration
        
        ''' <summary>
        ''' Defaults to Date.MinValue; only sent when createdDateFieldSpecified is True, and on read
        ''' only meaningful when that flag came back True.
        ''' </summary>
        Private createdDateField As Date
        
        ''' <summary>
        ''' Gatekeeper for createdDate.
        ''' </summary>
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pattern as createdDate: value plus flag.
        ''' </summary>
        Private lastModifiedDateField As Date
        
        ''' <summary>
        ''' Gatekeeper for lastModifiedDate.
        ''' </summary>
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Optional customer reference; Nothing omits it.
        ''' </summary>
        Private customerField As RecordRef
        
        ''' <summary>
        ''' Optional reference to the related case, task or event record.
        ''' </summary>
        Private caseTaskEventField As RecordRef
        
        ''' <summary>
        ''' Optional item reference; Nothing omits it.
        ''' </summary>
        Private itemField As RecordRef
        
        ''' <summary>
        ''' False is also the unset default, so isBillableFieldSpecified is needed to send an
        ''' explicit False.
        ''' </summary>
        Private isBillableField As Boolean
        
        ''' <summary>
        ''' With this False, isBillable is not written whatever its value.
        ''' </summary>
        Private isBillableFieldSpecified As Boolean
        
        ''' <summary>
        ''' Optional payroll item reference, separate from the item reference above.
        ''' </summary>
        Private payrollItemField As RecordRef
        
        ''' <summary>
        ''' Another Boolean whose False default is ambiguous without its flag.
        ''' </summary>
        Private paidExternallyField As Boolean
        
        ''' <summary>
        ''' Gatekeeper for paidExternally.
        ''' </summary>
        Private paidExternallyFieldSpecified As Boolean
        
        ''' <summary>
        ''' Price is a reference to another record, while rate below is a plain number.
        ''' </summary>
        Private priceField As RecordRef
        
        ''' <summary>
        ''' A Double defaults to 0, so without its flag a rate of 0 and "no rate" look the same.
        ''' </summary>
        Private rateField As Double
        
        ''' <summary>
        ''' Example: rate = 42.5 with this still False sends no rate element; setting it True makes
        ''' the serializer write 42.5.
        ''' </summary>
        Private rateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean paired with overrideRateFieldSpecified, like the other flags in this class.
        ''' </summary>
        Private overrideRateField As Boolean
        
        ''' <summary>
        ''' Gatekeeper for overrideRate; starts False.
        ''' </summary>
        Private overrideRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free-text memo; Nothing omits it, an empty string sends an empty element.
        ''' </summary>
        Private memoField As String
        
        ''' <summary>
        ''' Optional department reference; Nothing omits it.
        ''' </summary>
        Private departmentField As RecordRef
        
        ''' <summary>
        ''' Backs the [class] property; the field name avoids the keyword clash.
        ''' </summary>
        Private classField As RecordRef
        
        ''' <summary>
        ''' Optional location reference; Nothing omits it.
        ''' </summary>
        Private locationField As RecordRef
        
        ''' <summary>
        ''' Held as a plain string, unlike the surrounding reference-typed fields.
        ''' </summary>
        Private billingClassField As String
        
        Private subsidiaryField As RecordRef
        
        ''' <summary>
        ''' Per-entry approval reference, separate from the one on the time sheet itself.
        ''' </summary>
        Private approvalStatusField As RecordRef
        
        ''' <summary>
        ''' Holds a TimeBillTimeType value that is sent only when timeTypeFieldSpecified is True.
        ''' </summary>
        Private timeTypeField As TimeBillTimeType
        
        ''' <summary>
        ''' Gatekeeper for timeType; starts False.
        ''' </summary>
        Private timeTypeFieldSpecified As Boolean
        
        ''' <summary>
        ''' Custom field values for this single entry, separate from the time sheet's own list.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Written as an attribute on the entry element.
        ''' </summary>
        Private internalIdField As String
        
        ''' <summary>
        ''' Written as an attribute alongside internalId.
        ''' </summary>
        Private externalIdField As String
        
        ''' <summary>
        ''' Setting this alone is enough to send hours, since no Specified flag gates it.
        ''' </summary>
        Public Property hours() As Duration
            Get
                Return Me.hoursField
            End Get
            Set
                Me.hoursField = value
            End Set
        End Property
        
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored as an element; the serializer uses it to gate createdDate and sets it on read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When this comes back False, lastModifiedDate still holds Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        Public Property customer() As RecordRef
            Get
                Return Me.customerField
            End Get
            Set
                Me.customerField = value
            End Set
        End Property
        
        Public Property caseTaskEvent() As RecordRef
            Get
                Return Me.caseTaskEventField
            End Get
            Set
                Me.caseTaskEventField = value
            End Set
        End Property
        
        Public Property item() As RecordRef
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' To send an explicit False, set isBillable to False and isBillableSpecified to True; with
        ''' only the value set, nothing is written.
        ''' </summary>
        Public Property isBillable() As Boolean
            Get
                Return Me.isBillableField
            End Get
            Set
                Me.isBillableField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML while XmlSerializer still honors it for
        ''' isBillable.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isBillableSpecified() As Boolean
            Get
                Return Me.isBillableFieldSpecified
            End Get
            Set
                Me.isBillableFieldSpecified = value
            End Set
        End Property
        
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        Public Property paidExternally() As Boolean
            Get
                Return Me.paidExternallyField
            End Get
            Set
                Me.paidExternallyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gates paidExternally in both directions: checked when writing, set to True when the
        ''' element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property paidExternallySpecified() As Boolean
            Get
                Return Me.paidExternallyFieldSpecified
            End Get
            Set
                Me.paidExternallyFieldSpecified = value
            End Set
        End Property
        
        Public Property price() As RecordRef
            Get
                Return Me.priceField
            End Get
            Set
                Me.priceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set rateSpecified as well; otherwise the rate is dropped from the outgoing message.
        ''' </summary>
        Public Property rate() As Double
            Get
                Return Me.rateField
            End Get
            Set
                Me.rateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for rate; after reading, check it before treating rate 0 as a real value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property rateSpecified() As Boolean
            Get
                Return Me.rateFieldSpecified
            End Get
            Set
                Me.rateFieldSpecified = value
            End Set
        End Property
        
        Public Property overrideRate() As Boolean
            Get
                Return Me.overrideRateField
            End Get
            Set
                Me.overrideRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for overrideRate; False leaves that element out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property overrideRateSpecified() As Boolean
            Get
                Return Me.overrideRateFieldSpecified
            End Get
            Set
                Me.overrideRateFieldSpecified = value
            End Set
        End Property
        
        Public Property memo() As String
            Get
                Return Me.memoField
            End Get
            Set
                Me.memoField = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Brackets let the property use the keyword Class as its name; the serializer still writes
        ''' the element as "class".
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Passed through as text; no check ties it to any known billing class.
        ''' </summary>
        Public Property billingClass() As String
            Get
                Return Me.billingClassField
            End Get
            Set
                Me.billingClassField = value
            End Set
        End Property
        
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        Public Property approvalStatus() As RecordRef
            Get
                Return Me.approvalStatusField
            End Get
            Set
                Me.approvalStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set together with timeTypeSpecified to be serialized.
        ''' </summary>
        Public Property timeType() As TimeBillTimeType
            Get
                Return Me.timeTypeField
            End Get
            Set
                Me.timeTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gatekeeper for timeType; after reading, False means no timeType element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property timeTypeSpecified() As Boolean
            Get
                Return Me.timeTypeFieldSpecified
            End Get
            Set
                Me.timeTypeFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a customFieldList wrapper with customField children in the core platform
        ''' namespace; Nothing entries are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the entry element; each TimeEntry in a grid row carries its own id.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute next to internalId.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A paycheck journal record deriving from Record: header references, currency and exchange
    ''' rate, dates, and five line lists for contributions, deductions, employee taxes, company
    ''' taxes and earnings. Each list is an independent wrapper with its own replaceAll attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournal
        Inherits Record
        
        ''' <summary>
        ''' Optional subsidiary reference; Nothing omits it.
        ''' </summary>
        Private subsidiaryField As RecordRef
        
        Private currencyField As RecordRef
        
        ''' <summary>
        ''' A Double that defaults to 0, so its flag is what tells "rate 0" from "no rate".
        ''' </summary>
        Private exchangeRateField As Double
        
        ''' <summary>
        ''' Example: exchangeRate = 1.25 with this False sends no element; set it True to send 1.25.
        ''' </summary>
        Private exchangeRateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Defaults to Date.MinValue and is sent only with its flag set.
        ''' </summary>
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag rule as createdDate.
        ''' </summary>
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        Private customFormField As RecordRef
        
        ''' <summary>
        ''' Transaction id as plain text; Nothing omits it.
        ''' </summary>
        Private tranIdField As String
        
        Private employeeField As RecordRef
        
        ''' <summary>
        ''' Journal date; like the other dates it travels only when tranDateFieldSpecified is True.
        ''' </summary>
        Private tranDateField As Date
        
        ''' <summary>
        ''' Gatekeeper for tranDate; starts False.
        ''' </summary>
        Private tranDateFieldSpecified As Boolean
        
        Private postingPeriodField As RecordRef
        
        ''' <summary>
        ''' Optional account reference; Nothing omits it.
        ''' </summary>
        Private accountField As RecordRef
        
        Private departmentField As RecordRef
        
        ''' <summary>
        ''' Backs the [class] property.
        ''' </summary>
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        ''' <summary>
        ''' Wrapper object, not an array; the contribution lines sit inside it with its own
        ''' replaceAll flag.
        ''' </summary>
        Private companyContributionListField As PaycheckJournalCompanyContributionList
        
        Private deductionListField As PaycheckJournalDeductionList
        
        ''' <summary>
        ''' Employee-side taxes are kept in their own list, separate from company taxes below.
        ''' </summary>
        Private employeeTaxListField As PaycheckJournalEmployeeTaxList
        
        Private companyTaxListField As PaycheckJournalCompanyTaxList
        
        ''' <summary>
        ''' Earnings wrapper; unlike the four other lists, its line type is not declared in this
        ''' file.
        ''' </summary>
        Private earningListField As PaycheckJournalEarningList
        
        ''' <summary>
        ''' Journal-level custom fields, separate from those on each line.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property subsidiary() As RecordRef
            Get
                Return Me.subsidiaryField
            End Get
            Set
                Me.subsidiaryField = value
            End Set
        End Property
        
        Public Property currency() As RecordRef
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read this only alongside exchangeRateSpecified; alone, a 0 is ambiguous.
        ''' </summary>
        Public Property exchangeRate() As Double
            Get
                Return Me.exchangeRateField
            End Get
            Set
                Me.exchangeRateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore hides the flag while XmlSerializer uses it to gate exchangeRate and sets it on
        ''' read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exchangeRateSpecified() As Boolean
            Get
                Return Me.exchangeRateFieldSpecified
            End Get
            Set
                Me.exchangeRateFieldSpecified = value
            End Set
        End Property
        
        Public Property createdDate() As Date
            Get
                Return Me.createdDateField
            End Get
            Set
                Me.createdDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property createdDateSpecified() As Boolean
            Get
                Return Me.createdDateFieldSpecified
            End Get
            Set
                Me.createdDateFieldSpecified = value
            End Set
        End Property
        
        Public Property lastModifiedDate() As Date
            Get
                Return Me.lastModifiedDateField
            End Get
            Set
                Me.lastModifiedDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property lastModifiedDateSpecified() As Boolean
            Get
                Return Me.lastModifiedDateFieldSpecified
            End Get
            Set
                Me.lastModifiedDateFieldSpecified = value
            End Set
        End Property
        
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        Public Property tranId() As String
            Get
                Return Me.tranIdField
            End Get
            Set
                Me.tranIdField = value
            End Set
        End Property
        
        Public Property employee() As RecordRef
            Get
                Return Me.employeeField
            End Get
            Set
                Me.employeeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set tranDateSpecified too, or the journal date is left out of the message.
        ''' </summary>
        Public Property tranDate() As Date
            Get
                Return Me.tranDateField
            End Get
            Set
                Me.tranDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After deserialization, False means tranDate still holds Date.MinValue rather than a real
        ''' date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tranDateSpecified() As Boolean
            Get
                Return Me.tranDateFieldSpecified
            End Get
            Set
                Me.tranDateFieldSpecified = value
            End Set
        End Property
        
        Public Property postingPeriod() As RecordRef
            Get
                Return Me.postingPeriodField
            End Get
            Set
                Me.postingPeriodField = value
            End Set
        End Property
        
        Public Property account() As RecordRef
            Get
                Return Me.accountField
            End Get
            Set
                Me.accountField = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed keyword name; serialized as "class".
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the wrapper replaces its replaceAll setting too; a new list object starts with
        ''' replaceAll True.
        ''' </summary>
        Public Property companyContributionList() As PaycheckJournalCompanyContributionList
            Get
                Return Me.companyContributionListField
            End Get
            Set
                Me.companyContributionListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the five lists is set independently; a Nothing list is simply not written.
        ''' </summary>
        Public Property deductionList() As PaycheckJournalDeductionList
            Get
                Return Me.deductionListField
            End Get
            Set
                Me.deductionListField = value
            End Set
        End Property
        
        Public Property employeeTaxList() As PaycheckJournalEmployeeTaxList
            Get
                Return Me.employeeTaxListField
            End Get
            Set
                Me.employeeTaxListField = value
            End Set
        End Property
        
        Public Property companyTaxList() As PaycheckJournalCompanyTaxList
            Get
                Return Me.companyTaxListField
            End Get
            Set
                Me.companyTaxListField = value
            End Set
        End Property
        
        Public Property earningList() As PaycheckJournalEarningList
            Get
                Return Me.earningListField
            End Get
            Set
                Me.earningListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Wrapper customFieldList with customField items in the core platform namespace; Nothing
        ''' entries are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the journal element.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute alongside internalId.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property externalId() As String
            Get
                Return Me.externalIdField
            End Get
            Set
                Me.externalIdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for company contribution lines, shaped like the other four paycheck lists.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournalCompanyContributionList
        
        ''' <summary>
        ''' Nothing and an empty array both produce no line elements.
        ''' </summary>
        Private paycheckJournalCompanyContributionField() As PaycheckJournalCompanyContribution
        
        ''' <summary>
        ''' Starts True, matching DefaultValue, so by default no replaceAll attribute is written.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Lines are flattened into repeated paycheckJournalCompanyContribution elements directly
        ''' under this wrapper, with no extra array element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paycheckJournalCompanyContribution")>  _
        Public Property paycheckJournalCompanyContribution() As PaycheckJournalCompanyContribution()
            Get
                Return Me.paycheckJournalCompanyContributionField
            End Get
            Set
                Me.paycheckJournalCompanyContributionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only written when False, because True equals the declared default; an absent attribute
        ''' on read leaves it True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One company contribution line: id, payroll item, amount, accounting references and custom
    ''' fields. The same member layout repeats for the deduction and tax line classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournalCompanyContribution
        
        ''' <summary>
        ''' A Long defaults to 0, so without idFieldSpecified an id of 0 and no id look the same.
        ''' </summary>
        Private idField As Long
        
        ''' <summary>
        ''' Gatekeeper for id; starts False.
        ''' </summary>
        Private idFieldSpecified As Boolean
        
        Private payrollItemField As RecordRef
        
        ''' <summary>
        ''' Line amount as a Double, sent only when amountFieldSpecified is True.
        ''' </summary>
        Private amountField As Double
        
        ''' <summary>
        ''' Gatekeeper for amount.
        ''' </summary>
        Private amountFieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        ''' <summary>
        ''' Per-line custom fields.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Set idSpecified as well, otherwise this line goes out with no id element.
        ''' </summary>
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ignored as an element, honored as the gate for id.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
        
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Example: amount = 150.75 with amountSpecified True writes the value; with the flag False
        ''' the line carries no amount at all.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' After reading, False here means amount still holds 0 rather than a received value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed keyword name; serialized as "class".
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' customFieldList wrapper of customField items in the core platform namespace; Nothing
        ''' entries are skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for deduction lines with its own replaceAll attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournalDeductionList
        
        ''' <summary>
        ''' Empty and Nothing arrays both yield no deduction elements.
        ''' </summary>
        Private paycheckJournalDeductionField() As PaycheckJournalDeduction
        
        ''' <summary>
        ''' True by default, so the attribute is omitted unless set False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Each deduction becomes a paycheckJournalDeduction element directly under this wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paycheckJournalDeduction")>  _
        Public Property paycheckJournalDeduction() As PaycheckJournalDeduction()
            Get
                Return Me.paycheckJournalDeductionField
            End Get
            Set
                Me.paycheckJournalDeductionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as replaceAll="false" only when changed from the default True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One deduction line, with the same members and flag rules as the contribution line.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournalDeduction
        
        ''' <summary>
        ''' Long id gated by idFieldSpecified.
        ''' </summary>
        Private idField As Long
        
        Private idFieldSpecified As Boolean
        
        Private payrollItemField As RecordRef
        
        ''' <summary>
        ''' Double amount gated by amountFieldSpecified.
        ''' </summary>
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Sent only when idSpecified is also True.
        ''' </summary>
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
        
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Needs amountSpecified set to True to be written.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by the serializer when an amount element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed keyword name; serialized as "class".
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Custom fields for this deduction, serialized under customFieldList as customField items.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for employee tax lines with its own replaceAll attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournalEmployeeTaxList
        
        ''' <summary>
        ''' Nothing or an empty array writes no tax line elements.
        ''' </summary>
        Private paycheckJournalEmployeeTaxField() As PaycheckJournalEmployeeTax
        
        ''' <summary>
        ''' Starts True, which equals the default and so is not written.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Each tax line becomes a sibling paycheckJournalEmployeeTax element inside this wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paycheckJournalEmployeeTax")>  _
        Public Property paycheckJournalEmployeeTax() As PaycheckJournalEmployeeTax()
            Get
                Return Me.paycheckJournalEmployeeTaxField
            End Get
            Set
                Me.paycheckJournalEmployeeTaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Emitted only when set False; absent on read means True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One employee tax line; same members and value-plus-flag rules as the other line classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournalEmployeeTax
        
        ''' <summary>
        ''' Long id, meaningful only with idFieldSpecified True.
        ''' </summary>
        Private idField As Long
        
        Private idFieldSpecified As Boolean
        
        Private payrollItemField As RecordRef
        
        ''' <summary>
        ''' Double amount, meaningful only with amountFieldSpecified True.
        ''' </summary>
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customFieldListField() As CustomFieldRef
        
        ''' <summary>
        ''' Pair with idSpecified to send the id.
        ''' </summary>
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
        
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pair with amountSpecified to send the amount.
        ''' </summary>
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed keyword name; serialized as "class".
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Per-line custom fields written as customField items in the core platform namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for company tax lines, kept separate from the employee tax list.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournalCompanyTaxList
        
        ''' <summary>
        ''' Nothing or an empty array writes no company tax elements.
        ''' </summary>
        Private paycheckJournalCompanyTaxField() As PaycheckJournalCompanyTax
        
        ''' <summary>
        ''' Default True, so no attribute is written unless changed.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Lines are written as repeated paycheckJournalCompanyTax elements with no array wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paycheckJournalCompanyTax")>  _
        Public Property paycheckJournalCompanyTax() As PaycheckJournalCompanyTax()
            Get
                Return Me.paycheckJournalCompanyTaxField
            End Get
            Set
                Me.paycheckJournalCompanyTaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized only as replaceAll="false"; True is left implicit.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One company tax line; same shape and gating rules as the employee tax line.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournalCompanyTax
        
        ''' <summary>
        ''' Long id gated by idFieldSpecified.
        ''' </summary>
        Private idField As Long
        
        Private idFieldSpecified As Boolean
        
        Private payrollItemField As RecordRef
        
        ''' <summary>
        ''' Double amount gated by amountFieldSpecified.
        ''' </summary>
        Private amountField As Double
        
        Private amountFieldSpecified As Boolean
        
        Private departmentField As RecordRef
        
        Private classField As RecordRef
        
        Private locationField As RecordRef
        
        Private customFieldListField() As CustomFieldRef
        
        Public Property id() As Long
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property idSpecified() As Boolean
            Get
                Return Me.idFieldSpecified
            End Get
            Set
                Me.idFieldSpecified = value
            End Set
        End Property
        
        Public Property payrollItem() As RecordRef
            Get
                Return Me.payrollItemField
            End Get
            Set
                Me.payrollItemField = value
            End Set
        End Property
        
        Public Property amount() As Double
            Get
                Return Me.amountField
            End Get
            Set
                Me.amountField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property amountSpecified() As Boolean
            Get
                Return Me.amountFieldSpecified
            End Get
            Set
                Me.amountFieldSpecified = value
            End Set
        End Property
        
        Public Property department() As RecordRef
            Get
                Return Me.departmentField
            End Get
            Set
                Me.departmentField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bracketed keyword name; serialized as "class".
        ''' </summary>
        Public Property [class]() As RecordRef
            Get
                Return Me.classField
            End Get
            Set
                Me.classField = value
            End Set
        End Property
        
        Public Property location() As RecordRef
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' customFieldList wrapper with customField items in the core platform namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("customField", [Namespace]:="urn:core_2016_2.platform.webservices.netsuite.com", IsNullable:=false)>  _
        Public Property customFieldList() As CustomFieldRef()
            Get
                Return Me.customFieldListField
            End Get
            Set
                Me.customFieldListField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Wrapper for earning lines, following the same list pattern as the other four.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:employees_2016_2.transactions.webservices.netsuite.com")>  _
    Public Class PaycheckJournalEarningList
        
        ''' <summary>
        ''' Nothing or an empty array writes no earning elements.
        ''' </summary>
        Private paycheckJournalEarningField() As PaycheckJournalEarning
        
        ''' <summary>
        ''' Starts True and is therefore not serialized unless set False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Each earning is flattened into a paycheckJournalEarning element directly under this
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("paycheckJournalEarning")>  _
        Public Property paycheckJournalEarning() As PaycheckJournalEarning()
            Get
                Return Me.paycheckJournalEarningField
            End Get
            Set
                Me.paycheckJournalEarningField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when False; on read, a missing attribute leaves the initializer's True.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(),  _
         System.ComponentModel.DefaultValueAttribute(true)>  _
        Public Property replaceAll() As Boolean
            Get
                Return Me.replaceAllField
            End Get
            Set
                Me.replaceAllField = value
            End Set
        End Property
    End Class
    
End Namespace
