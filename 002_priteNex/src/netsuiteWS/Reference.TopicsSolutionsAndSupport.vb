' Holds plain data classes that XmlSerializer writes to and reads from the support-list SOAP
' messages: topics, solutions, and the priority, issue, origin, type and status lookup records for
' support cases. Each class stores values in private fields behind get/set properties with no
' validation, so whatever a caller assigns, including Nothing, is what gets written. Topic and
' Solution own child list objects (TopicSolutionList, SolutionTopicsList, SolutionsList) whose
' arrays carry RecordRef links to other records, and each list carries a replaceAll attribute that
' defaults to True. Value-type members are paired with XSpecified flags that decide whether the
' value is written at all, so callers must set the flag along with the value. Option Strict is off
' here, so implicit narrowing conversions and late-bound calls compile in this file.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.Web.Services.Protocols

Namespace netsuiteWS
    
    ''' <summary>
    ''' Topic record qualified by the support lists URN through XmlType, so every element of this
    ''' type is written in that namespace and a different namespace would stop the output matching
    ''' what readers of that namespace expect. Serializable allows runtime serialization,
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") keeps the class out of the visual designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class Topic
        Inherits Record
        
        ''' <summary>
        ''' Like the other String and RecordRef fields in these classes, this has no Specified
        ''' companion: Nothing means the serializer leaves the element out, while an empty string
        ''' still writes an empty element.
        ''' </summary>
        Private titleField As String
        
        ''' <summary>
        ''' The parent is held as a RecordRef link, not a Topic object, so a hierarchy of topics is
        ''' expressed by reference and the parent topic's own fields are never written inline here.
        ''' </summary>
        Private parentTopicField As RecordRef
        
        Private descriptionField As String
        
        ''' <summary>
        ''' A Boolean cannot be Nothing, so a False here cannot by itself tell "active" from "never
        ''' set"; isInactiveFieldSpecified carries that difference.
        ''' </summary>
        Private isInactiveField As Boolean
        
        ''' <summary>
        ''' Decides whether isInactive is written: setting isInactive = True alone writes nothing,
        ''' while also setting isInactiveSpecified = True writes an isInactive element with true. On
        ''' reading, the serializer sets this to True only when the element was present.
        ''' </summary>
        Private isInactiveFieldSpecified As Boolean
        
        Private longDescriptionField As String
        
        ''' <summary>
        ''' Nothing omits the whole solutionList element, which differs from assigning a
        ''' TopicSolutionList with no entries, since that still writes an empty list element.
        ''' </summary>
        Private solutionListField As TopicSolutionList
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property parentTopic() As RecordRef
            Get
                Return Me.parentTopicField
            End Get
            Set
                Me.parentTopicField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer still finds it by the
        ''' name pattern isInactive plus Specified, so renaming either property silently breaks the
        ''' pairing and the value is then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        Public Property longDescription() As String
            Get
                Return Me.longDescriptionField
            End Get
            Set
                Me.longDescriptionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the stored list object itself, so changing its members through this getter
        ''' changes what this topic will serialize.
        ''' </summary>
        Public Property solutionList() As TopicSolutionList
            Get
                Return Me.solutionListField
            End Get
            Set
                Me.solutionListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the topic element rather than as a child element; Nothing
        ''' leaves the attribute off.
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
        ''' Also an attribute and independent of internalId; the code lets callers set both, either
        ''' or neither, and does not check them against each other.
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
    ''' Holds the solutions linked to a topic, with replaceAll written as an attribute on the same
    ''' list element so the entries and the flag always travel together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class TopicSolutionList
        
        ''' <summary>
        ''' A fixed array, not a collection: adding an entry means building a larger array (for
        ''' example with ReDim Preserve) and assigning it back through solution, while changing an
        ''' existing entry in place works through the returned reference.
        ''' </summary>
        Private solutionField() As TopicSolution
        
        ''' <summary>
        ''' Initialised to True so a new list agrees with the DefaultValue(true) below; with both
        ''' matching, an untouched list writes no replaceAll attribute at all.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' XmlElement flattens the array: each entry becomes its own solution element directly
        ''' inside the list element with no extra wrapper, and a Nothing or empty array writes no
        ''' entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("solution")>  _
        Public Property solution() As TopicSolution()
            Get
                Return Me.solutionField
            End Get
            Set
                Me.solutionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue(true) makes the serializer skip the attribute whenever the value is True,
        ''' so only replaceAll = False ever appears in output; when reading XML without the
        ''' attribute, the field keeps its True initialiser.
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
    ''' One entry of TopicSolutionList: a link to a solution plus a message string. It has no id
    ''' attributes of its own, so the RecordRef is the only thing identifying the linked solution.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class TopicSolution
        
        Private solutionField As RecordRef
        
        Private messageField As String
        
        ''' <summary>
        ''' The linked solution is held as a RecordRef, so only the link is written, never the
        ''' Solution's own fields.
        ''' </summary>
        Public Property solution() As RecordRef
            Get
                Return Me.solutionField
            End Get
            Set
                Me.solutionField = value
            End Set
        End Property
        
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Solution record, the largest class here: text fields, an enum status, optional flags and
    ''' dates, two child link lists and custom fields. As in Topic, every value-type member has a
    ''' Specified companion that must be True for the value to be sent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class Solution
        Inherits Record
        
        ''' <summary>
        ''' Link to a form record stored as a RecordRef, like assigned, so only the reference is
        ''' written.
        ''' </summary>
        Private customFormField As RecordRef
        
        Private solutionCodeField As String
        
        Private titleField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' An enum field starts at zero, so without statusFieldSpecified a fresh object cannot tell
        ''' "no status" from the zero-valued status member.
        ''' </summary>
        Private statusField As SolutionStatus
        
        ''' <summary>
        ''' Must be set True together with status; otherwise the status element is left out even if
        ''' status was assigned.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value-plus-flag pattern as isInactive: False here is only sent when
        ''' displayOnlineFieldSpecified is True.
        ''' </summary>
        Private displayOnlineField As Boolean
        
        Private displayOnlineFieldSpecified As Boolean
        
        Private assignedField As RecordRef
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private longDescriptionField As String
        
        ''' <summary>
        ''' Links this solution to topics; its entries are SolutionTopics objects, each wrapping one
        ''' topic RecordRef.
        ''' </summary>
        Private topicsListField As SolutionTopicsList
        
        ''' <summary>
        ''' Date is a value type that starts at Date.MinValue, and createdDateFieldSpecified is what
        ''' keeps that placeholder from being written as a real creation date.
        ''' </summary>
        Private createdDateField As Date
        
        Private createdDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same pattern as createdDate: without lastModifiedDateFieldSpecified the stored value,
        ''' set or not, is not written.
        ''' </summary>
        Private lastModifiedDateField As Date
        
        Private lastModifiedDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' Links to other solutions; shaped like TopicSolutionList but typed with Solutions
        ''' entries, so the two list kinds are not interchangeable.
        ''' </summary>
        Private solutionsListField As SolutionsList
        
        ''' <summary>
        ''' Array of CustomFieldRef entries; unlike the link lists, it has no replaceAll flag of its
        ''' own in this code.
        ''' </summary>
        Private customFieldListField() As CustomFieldRef
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property customForm() As RecordRef
            Get
                Return Me.customFormField
            End Get
            Set
                Me.customFormField = value
            End Set
        End Property
        
        Public Property solutionCode() As String
            Get
                Return Me.solutionCodeField
            End Get
            Set
                Me.solutionCodeField = value
            End Set
        End Property
        
        Public Property title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
        
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property status() As SolutionStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When reading a response, this is True only if the status element was present, so check
        ''' it before trusting status.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property statusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
            End Set
        End Property
        
        Public Property displayOnline() As Boolean
            Get
                Return Me.displayOnlineField
            End Get
            Set
                Me.displayOnlineField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this before reading displayOnline from a response, since a missing element leaves
        ''' displayOnline at False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property displayOnlineSpecified() As Boolean
            Get
                Return Me.displayOnlineFieldSpecified
            End Get
            Set
                Me.displayOnlineFieldSpecified = value
            End Set
        End Property
        
        Public Property assigned() As RecordRef
            Get
                Return Me.assignedField
            End Get
            Set
                Me.assignedField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        Public Property longDescription() As String
            Get
                Return Me.longDescriptionField
            End Get
            Set
                Me.longDescriptionField = value
            End Set
        End Property
        
        Public Property topicsList() As SolutionTopicsList
            Get
                Return Me.topicsListField
            End Get
            Set
                Me.topicsListField = value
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
        ''' On reading, True only when createdDate was present in the XML; when it is False,
        ''' createdDate still holds Date.MinValue.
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
        ''' Paired with lastModifiedDate by name; setting lastModifiedDate alone sends nothing.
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
        
        Public Property solutionsList() As SolutionsList
            Get
                Return Me.solutionsListField
            End Get
            Set
                Me.solutionsListField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike the flattened arrays elsewhere, this array is written inside a wrapper
        ''' customFieldList element, each item as a customField element in the core namespace rather
        ''' than the support one; IsNullable:=false means Nothing entries are skipped instead of
        ''' written as nil.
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
        ''' Attribute on the solution element; Nothing leaves it off.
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
    ''' List of topic links for a Solution, built the same way as TopicSolutionList: an array of
    ''' entries plus a replaceAll attribute defaulting to True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SolutionTopicsList
        
        ''' <summary>
        ''' Each item is a SolutionTopics wrapper holding a single topic RecordRef.
        ''' </summary>
        Private topicsField() As SolutionTopics
        
        ''' <summary>
        ''' Kept at True to agree with the DefaultValue below, so a new list writes no replaceAll
        ''' attribute.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Flattened as repeated topics elements inside the list element, one per array item, with
        ''' no wrapper around them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("topics")>  _
        Public Property topics() As SolutionTopics()
            Get
                Return Me.topicsField
            End Get
            Set
                Me.topicsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only False is ever written; True is treated as the default and left out, and a missing
        ''' attribute on reading leaves the field at True.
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
    ''' Single-member wrapper, so each array entry becomes its own topics element containing one
    ''' topic child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SolutionTopics
        
        Private topicField As RecordRef
        
        Public Property topic() As RecordRef
            Get
                Return Me.topicField
            End Get
            Set
                Me.topicField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' List of solution links for a Solution, with the same array-plus-replaceAll shape as the
    ''' other two list classes here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SolutionsList
        
        ''' <summary>
        ''' Fixed array of Solutions entries; grow it by assigning a new, larger array through
        ''' solutions.
        ''' </summary>
        Private solutionsField() As Solutions
        
        ''' <summary>
        ''' Starts True to match DefaultValue(true), so replaceAll is omitted from the XML unless
        ''' set to False.
        ''' </summary>
        Private replaceAllField As Boolean = true
        
        ''' <summary>
        ''' Each entry is written as its own solutions element directly inside the list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("solutions")>  _
        Public Property solutions() As Solutions()
            Get
                Return Me.solutionsField
            End Get
            Set
                Me.solutionsField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DefaultValue(true) suppresses the attribute when True, so only False is sent.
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
    ''' Same two members as TopicSolution but a separate type, so entries cannot be moved between
    ''' the two list kinds even though their shape matches.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class Solutions
        
        Private solutionField As RecordRef
        
        Private messageField As String
        
        Public Property solution() As RecordRef
            Get
                Return Me.solutionField
            End Get
            Set
                Me.solutionField = value
            End Set
        End Property
        
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Lookup record for case priorities. SupportCaseIssue, SupportCaseOrigin and SupportCaseType
    ''' declare the same members, but each is its own Record subclass, so code treating them alike
    ''' must go through Record or reflection.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SupportCasePriority
        Inherits Record
        
        Private nameField As String
        
        ''' <summary>
        ''' RecordRef to another record; the code only stores the link and does not check what kind
        ''' of record it points at.
        ''' </summary>
        Private insertBeforeField As RecordRef
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        ''' <summary>
        ''' Must be True for isInactive to be written; on reading it shows whether the element was
        ''' present.
        ''' </summary>
        Private isInactiveFieldSpecified As Boolean
        
        ''' <summary>
        ''' Attribute, not a child element; Nothing leaves it off.
        ''' </summary>
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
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
    ''' Same shape as SupportCasePriority; these lookup classes share no common base beyond Record,
    ''' so a member added to one is not present in the others.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseIssue
        Inherits Record
        
        Private nameField As String
        
        ''' <summary>
        ''' Stored only as a RecordRef link, with no check on what it points at.
        ''' </summary>
        Private insertBeforeField As RecordRef
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        ''' <summary>
        ''' Set True along with isInactive, or the value is not sent.
        ''' </summary>
        Private isInactiveFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property internalId() As String
            Get
                Return Me.internalIdField
            End Get
            Set
                Me.internalIdField = value
            End Set
        End Property
        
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
    ''' Case origin lookup record with the same members and serialization rules as the priority and
    ''' issue classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseOrigin
        Inherits Record
        
        Private nameField As String
        
        ''' <summary>
        ''' RecordRef link held as given; Nothing leaves the element out.
        ''' </summary>
        Private insertBeforeField As RecordRef
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        ''' <summary>
        ''' Controls whether isInactive is written, and on reading shows whether it was present.
        ''' </summary>
        Private isInactiveFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the origin element.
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
    ''' Case type lookup record, identical in members to the priority, issue and origin classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseType
        Inherits Record
        
        Private nameField As String
        
        ''' <summary>
        ''' Link stored as a RecordRef; Nothing omits it.
        ''' </summary>
        Private insertBeforeField As RecordRef
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        ''' <summary>
        ''' Pairs with isInactive by name; without it set to True the flag is not sent.
        ''' </summary>
        Private isInactiveFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Attribute on the type element; Nothing leaves it off.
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
    ''' Case status lookup record: the same members as the other case lookups plus stage, caseOnHold
    ''' and autoCloseCase, each of which is a value type with its own Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:support_2016_2.lists.webservices.netsuite.com")>  _
    Public Class SupportCaseStatus
        Inherits Record
        
        Private nameField As String
        
        Private insertBeforeField As RecordRef
        
        ''' <summary>
        ''' SupportCaseStatusStage enum; starts at zero, so only stageFieldSpecified shows whether a
        ''' stage was actually set or received.
        ''' </summary>
        Private stageField As SupportCaseStatusStage
        
        ''' <summary>
        ''' Must be True for stage to be written; the serializer sets it when a stage element is
        ''' read.
        ''' </summary>
        Private stageFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean whose False is only sent when caseOnHoldFieldSpecified is True.
        ''' </summary>
        Private caseOnHoldField As Boolean
        
        ''' <summary>
        ''' Written only through the caseOnHoldSpecified property, which the serializer pairs with
        ''' caseOnHold by name.
        ''' </summary>
        Private caseOnHoldFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another optional Boolean; setting it to True without its Specified flag sends nothing.
        ''' </summary>
        Private autoCloseCaseField As Boolean
        
        ''' <summary>
        ''' Companion of autoCloseCaseField; on reading, True only when the element was present.
        ''' </summary>
        Private autoCloseCaseFieldSpecified As Boolean
        
        Private descriptionField As String
        
        Private isInactiveField As Boolean
        
        Private isInactiveFieldSpecified As Boolean
        
        Private internalIdField As String
        
        Private externalIdField As String
        
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        Public Property insertBefore() As RecordRef
            Get
                Return Me.insertBeforeField
            End Get
            Set
                Me.insertBeforeField = value
            End Set
        End Property
        
        Public Property stage() As SupportCaseStatusStage
            Get
                Return Me.stageField
            End Get
            Set
                Me.stageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML while the serializer still uses it to decide
        ''' whether stage is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stageSpecified() As Boolean
            Get
                Return Me.stageFieldSpecified
            End Get
            Set
                Me.stageFieldSpecified = value
            End Set
        End Property
        
        Public Property caseOnHold() As Boolean
            Get
                Return Me.caseOnHoldField
            End Get
            Set
                Me.caseOnHoldField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this before reading caseOnHold from a response, since a missing element leaves
        ''' caseOnHold at False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property caseOnHoldSpecified() As Boolean
            Get
                Return Me.caseOnHoldFieldSpecified
            End Get
            Set
                Me.caseOnHoldFieldSpecified = value
            End Set
        End Property
        
        Public Property autoCloseCase() As Boolean
            Get
                Return Me.autoCloseCaseField
            End Get
            Set
                Me.autoCloseCaseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set alongside autoCloseCase; otherwise the value is left out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property autoCloseCaseSpecified() As Boolean
            Get
                Return Me.autoCloseCaseFieldSpecified
            End Get
            Set
                Me.autoCloseCaseFieldSpecified = value
            End Set
        End Property
        
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        Public Property isInactive() As Boolean
            Get
                Return Me.isInactiveField
            End Get
            Set
                Me.isInactiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property isInactiveSpecified() As Boolean
            Get
                Return Me.isInactiveFieldSpecified
            End Get
            Set
                Me.isInactiveFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute on the status element.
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
        ''' External id attribute, independent of internalId and never checked against it.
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
End Namespace
