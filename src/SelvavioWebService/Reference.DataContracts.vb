' Four serializable record types describe XML payloads exchanged with a web service under one
' contract namespace. Each class keeps private backing fields and exposes them through properties
' that the DataContractSerializer reads and writes in a fixed element order. A setter raises
' PropertyChanged only when it stores a different value. While deserializing, the serializer
' places any unknown elements in ExtensionData and writes them back out when the object is
' serialized again. The classes share no state: members with the same names in different classes
' are separate fields, and nothing keeps them in step.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization


Namespace SelvavioWebService
    
    ''' <summary>
    ''' DataContractAttribute fixes the wire name and XML namespace, so renaming the class keeps the
    ''' contract, while editing the Name string breaks matching with the service.
    ''' SerializableAttribute also lets formatter-based serializers write the private fields, which
    ''' is why the fields carry their own OptionalField and NonSerialized markers.
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="strucCustProfile", [Namespace]:="http://service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class strucCustProfile
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' Holds the elements the DataContractSerializer could not match to a member. NonSerialized
        ''' keeps this private field out of formatter-based serialization.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' An unset instance holds 0. Because the data member is required and defaults are emitted,
        ''' 0 is sent as an element rather than omitted.
        ''' </summary>
        Private userkeyField As ULong
        
        ''' <summary>
        ''' OptionalField lets formatter-based deserialization accept a stream that lacks this
        ''' field, leaving it Nothing. Each string field in this class carries the same marker.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private licenseIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private promotionCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private usernameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private emailField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private phoneNoField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private statusCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private subscriberIDField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private languageCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private al1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private al2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ac1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private as1Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ac2Field As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ap1Field As String
        
        ''' <summary>
        ''' activateDt and expirationDt are stored as plain ULong values. This class performs no
        ''' conversion or range check on them, and nothing here relates one to the other.
        ''' </summary>
        Private activateDtField As ULong
        
        Private expirationDtField As ULong
        
        ''' <summary>
        ''' Declared through the interface, so handlers attached through INotifyPropertyChanged and
        ''' handlers attached directly on the class receive the same event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The serializer calls both accessors itself. Unlike the data properties, the setter
        ''' raises no PropertyChanged. This property is not a DataMember, so it never appears as an
        ''' element of its own; only its captured contents are re-emitted.
        ''' </summary>
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsRequired makes deserialization throw a SerializationException when the userkey element
        ''' is absent. With no Order set, this member is written before all ordered members, making
        ''' it the first element of strucCustProfile.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property userkey() As ULong
            Get
                Return Me.userkeyField
            End Get
            Set
                ' Equals on the ULong compares values. Writing 42 over a stored 42 changes nothing
                ' and raises no event; writing 42 over 7 stores the value and notifies listeners.
                If (Me.userkeyField.Equals(value) <> true) Then
                    Me.userkeyField = value
                    Me.RaisePropertyChanged("userkey")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' EmitDefaultValue false omits the element when the property is Nothing, so the receiver
        ''' sees it as absent. An empty string is not the default and is still written. Order 1
        ''' places this member right after userkey.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public Property licenseID() As String
            Get
                Return Me.licenseIDField
            End Get
            Set
                ' Strings are compared by reference, not by text. Assigning a different String
                ' instance holding the same characters still stores it and raises PropertyChanged,
                ' while Nothing over Nothing does neither. Every string setter in this document
                ' follows the same rule.
                If (Object.ReferenceEquals(Me.licenseIDField, value) <> true) Then
                    Me.licenseIDField = value
                    Me.RaisePropertyChanged("licenseID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property promotionCode() As String
            Get
                Return Me.promotionCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.promotionCodeField, value) <> true) Then
                    Me.promotionCodeField = value
                    Me.RaisePropertyChanged("promotionCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.usernameField, value) <> true) Then
                    Me.usernameField = value
                    Me.RaisePropertyChanged("username")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.emailField, value) <> true) Then
                    Me.emailField = value
                    Me.RaisePropertyChanged("email")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property phoneNo() As String
            Get
                Return Me.phoneNoField
            End Get
            Set
                If (Object.ReferenceEquals(Me.phoneNoField, value) <> true) Then
                    Me.phoneNoField = value
                    Me.RaisePropertyChanged("phoneNo")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property statusCode() As String
            Get
                Return Me.statusCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.statusCodeField, value) <> true) Then
                    Me.statusCodeField = value
                    Me.RaisePropertyChanged("statusCode")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property subscriberID() As String
            Get
                Return Me.subscriberIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.subscriberIDField, value) <> true) Then
                    Me.subscriberIDField = value
                    Me.RaisePropertyChanged("subscriberID")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property languageCode() As String
            Get
                Return Me.languageCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.languageCodeField, value) <> true) Then
                    Me.languageCodeField = value
                    Me.RaisePropertyChanged("languageCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 9 through 14 run consecutively. A new member inserted here needs its own Order
        ''' value. Two members sharing an Order are written in alphabetical order of their names.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=9)>  _
        Public Property al1() As String
            Get
                Return Me.al1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.al1Field, value) <> true) Then
                    Me.al1Field = value
                    Me.RaisePropertyChanged("al1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=10)>  _
        Public Property al2() As String
            Get
                Return Me.al2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.al2Field, value) <> true) Then
                    Me.al2Field = value
                    Me.RaisePropertyChanged("al2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=11)>  _
        Public Property ac1() As String
            Get
                Return Me.ac1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.ac1Field, value) <> true) Then
                    Me.ac1Field = value
                    Me.RaisePropertyChanged("ac1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=12)>  _
        Public Property as1() As String
            Get
                Return Me.as1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.as1Field, value) <> true) Then
                    Me.as1Field = value
                    Me.RaisePropertyChanged("as1")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=13)>  _
        Public Property ac2() As String
            Get
                Return Me.ac2Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.ac2Field, value) <> true) Then
                    Me.ac2Field = value
                    Me.RaisePropertyChanged("ac2")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
        Public Property ap1() As String
            Get
                Return Me.ap1Field
            End Get
            Set
                If (Object.ReferenceEquals(Me.ap1Field, value) <> true) Then
                    Me.ap1Field = value
                    Me.RaisePropertyChanged("ap1")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required at Order 15, so it follows ap1. A payload missing this element fails to
        ''' deserialize. Since defaults are emitted, an unset value goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=15, IsRequired:=true)>  _
        Public Property activateDt() As ULong
            Get
                Return Me.activateDtField
            End Get
            Set
                If (Me.activateDtField.Equals(value) <> true) Then
                    Me.activateDtField = value
                    Me.RaisePropertyChanged("activateDt")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last element, at Order 16. Full element order: userkey, then licenseID
        ''' through ap1 at Orders 1 to 14, then activateDt and expirationDt, with Nothing strings
        ''' skipped.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=16, IsRequired:=true)>  _
        Public Property expirationDt() As ULong
            Get
                Return Me.expirationDtField
            End Get
            Set
                If (Me.expirationDtField.Equals(value) <> true) Then
                    Me.expirationDtField = value
                    Me.RaisePropertyChanged("expirationDt")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Shared by all setters of this class. It is Protected, so a derived class can raise
        ''' notifications for its own properties. RaiseEvent does nothing when no handler is
        ''' attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event args carry the name exactly as passed. The string literals in the setters
            ' must match the property names, or listeners that filter by name will miss the
            ' change.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Wire name strucSelvavioColorHash, in the same XML namespace as the other contracts. The
    ''' attribute set matches strucCustProfile, so the same serialization rules apply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="strucSelvavioColorHash", [Namespace]:="http://service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class strucSelvavioColorHash
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject
        
        ''' <summary>
        ''' The serializer re-emits unmatched elements from here on reserialization. A round trip
        ''' through this class therefore keeps members the service sends beyond the ones declared
        ''' below.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Required and unordered, so this is the first element. XML element names are
        ''' case-sensitive, so intUserKey here and userkey in strucCustProfile are different
        ''' elements on the wire.
        ''' </summary>
        Private intUserKeyField As ULong
        
        ''' <summary>
        ''' The required Order 1 member comes directly after intUserKey. Together these two ULong
        ''' keys precede all the hash strings.
        ''' </summary>
        Private intHashKeyField As ULong
        
        ''' <summary>
        ''' Each hash string is opaque to this class: nothing here parses, trims or validates its
        ''' contents. A Nothing value is left out of the output.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strBlankHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strWhiteHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strBlackHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strBrownHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strYellowHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strGreyHashField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strKeywordsHashField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property intUserKey() As ULong
            Get
                Return Me.intUserKeyField
            End Get
            Set
                If (Me.intUserKeyField.Equals(value) <> true) Then
                    Me.intUserKeyField = value
                    Me.RaisePropertyChanged("intUserKey")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required at Order 1 with defaults emitted. A value of 0 is still written, so a receiver
        ''' cannot tell 0 from unset by the element's presence.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=1, IsRequired:=true)>  _
        Public Property intHashKey() As ULong
            Get
                Return Me.intHashKeyField
            End Get
            Set
                If (Me.intHashKeyField.Equals(value) <> true) Then
                    Me.intHashKeyField = value
                    Me.RaisePropertyChanged("intHashKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=2)>  _
        Public Property strBlankHash() As String
            Get
                Return Me.strBlankHashField
            End Get
            Set
                If (Object.ReferenceEquals(Me.strBlankHashField, value) <> true) Then
                    Me.strBlankHashField = value
                    Me.RaisePropertyChanged("strBlankHash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property strWhiteHash() As String
            Get
                Return Me.strWhiteHashField
            End Get
            Set
                If (Object.ReferenceEquals(Me.strWhiteHashField, value) <> true) Then
                    Me.strWhiteHashField = value
                    Me.RaisePropertyChanged("strWhiteHash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
        Public Property strBlackHash() As String
            Get
                Return Me.strBlackHashField
            End Get
            Set
                If (Object.ReferenceEquals(Me.strBlackHashField, value) <> true) Then
                    Me.strBlackHashField = value
                    Me.RaisePropertyChanged("strBlackHash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property strBrownHash() As String
            Get
                Return Me.strBrownHashField
            End Get
            Set
                If (Object.ReferenceEquals(Me.strBrownHashField, value) <> true) Then
                    Me.strBrownHashField = value
                    Me.RaisePropertyChanged("strBrownHash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=6)>  _
        Public Property strYellowHash() As String
            Get
                Return Me.strYellowHashField
            End Get
            Set
                If (Object.ReferenceEquals(Me.strYellowHashField, value) <> true) Then
                    Me.strYellowHashField = value
                    Me.RaisePropertyChanged("strYellowHash")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=7)>  _
        Public Property strGreyHash() As String
            Get
                Return Me.strGreyHashField
            End Get
            Set
                If (Object.ReferenceEquals(Me.strGreyHashField, value) <> true) Then
                    Me.strGreyHashField = value
                    Me.RaisePropertyChanged("strGreyHash")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' strKeywordsHash closes the contract at Order 8. Resulting element order: intUserKey,
        ''' intHashKey, strBlankHash, strWhiteHash, strBlackHash, strBrownHash, strYellowHash,
        ''' strGreyHash, strKeywordsHash, leaving out any Nothing strings.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=8)>  _
        Public Property strKeywordsHash() As String
            Get
                Return Me.strKeywordsHashField
            End Get
            Set
                If (Object.ReferenceEquals(Me.strKeywordsHashField, value) <> true) Then
                    Me.strKeywordsHashField = value
                    Me.RaisePropertyChanged("strKeywordsHash")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each class carries its own copy of this helper, because the four types share no base
        ''' class beyond Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same attribute set as the other contracts. Here, though, three members have no Order, which
    ''' changes where they appear on the wire.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="strucSelvavioHeartBeat", [Namespace]:="http://service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class strucSelvavioHeartBeat
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Each ULong field in this class backs a required member that emits defaults, so all four
        ''' are written on every serialization, 0 included.
        ''' </summary>
        Private intDateTimeNowField As ULong
        
        Private intUserKeyField As ULong
        
        ''' <summary>
        ''' One of only two string fields in this class. Like strBlankHash, it is optional both for
        ''' formatters and on the wire.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strErrorIDField As String
        
        Private intStageKeyField As ULong
        
        Private intHashKeyField As ULong
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strBlankHashField As String
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Members without Order come first and sort alphabetically among themselves. The wire
        ''' order is intDateTimeNow, intUserKey, strErrorID, then intStageKey (3), intHashKey (4)
        ''' and strBlankHash (5).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property intDateTimeNow() As ULong
            Get
                Return Me.intDateTimeNowField
            End Get
            Set
                If (Me.intDateTimeNowField.Equals(value) <> true) Then
                    Me.intDateTimeNowField = value
                    Me.RaisePropertyChanged("intDateTimeNow")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Required like intDateTimeNow. If either element is missing, deserialization of the whole
        ''' heartbeat fails.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property intUserKey() As ULong
            Get
                Return Me.intUserKeyField
            End Get
            Set
                If (Me.intUserKeyField.Equals(value) <> true) Then
                    Me.intUserKeyField = value
                    Me.RaisePropertyChanged("intUserKey")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Neither required nor ordered. An incoming heartbeat without this element leaves the
        ''' property Nothing, and an outgoing one holding Nothing omits the element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property strErrorID() As String
            Get
                Return Me.strErrorIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.strErrorIDField, value) <> true) Then
                    Me.strErrorIDField = value
                    Me.RaisePropertyChanged("strErrorID")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order values only rank members and may have gaps. Starting at 3 therefore shifts
        ''' nothing; it just places this member after the three unordered ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3, IsRequired:=true)>  _
        Public Property intStageKey() As ULong
            Get
                Return Me.intStageKeyField
            End Get
            Set
                If (Me.intStageKeyField.Equals(value) <> true) Then
                    Me.intStageKeyField = value
                    Me.RaisePropertyChanged("intStageKey")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' strucSelvavioColorHash also declares an intHashKey. The two are separate fields in
        ''' separate classes, and nothing here copies one to the other.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4, IsRequired:=true)>  _
        Public Property intHashKey() As ULong
            Get
                Return Me.intHashKeyField
            End Get
            Set
                If (Me.intHashKeyField.Equals(value) <> true) Then
                    Me.intHashKeyField = value
                    Me.RaisePropertyChanged("intHashKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=5)>  _
        Public Property strBlankHash() As String
            Get
                Return Me.strBlankHashField
            End Get
            Set
                If (Object.ReferenceEquals(Me.strBlankHashField, value) <> true) Then
                    Me.strBlankHashField = value
                    Me.RaisePropertyChanged("strBlankHash")
                End If
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event is raised synchronously on the calling thread, so handlers run before the
            ' setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' All data members of this contract are required ULong values and none omit defaults. Every
    ''' element therefore appears in each payload, zeros included, and an incoming payload missing
    ''' any of them fails to deserialize.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="strucSelvavioStageInfo", [Namespace]:="http://service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class strucSelvavioStageInfo
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        Private intDateTimeNowField As ULong
        
        Private intUserKeyField As ULong
        
        Private intStageKeyField As ULong
        
        ''' <summary>
        ''' The intS0EndDt to intS6EndDt fields are independent values. This class applies no
        ''' ordering or range check between them.
        ''' </summary>
        Private intS0EndDtField As ULong
        
        Private intS1EndDtField As ULong
        
        Private intS2EndDtField As ULong
        
        Private intS3EndDtField As ULong
        
        Private intS4EndDtField As ULong
        
        Private intS5EndDtField As ULong
        
        Private intS6EndDtField As ULong
        
        ''' <summary>
        ''' A numeric field, unlike the string strErrorID in strucSelvavioHeartBeat. Nothing in this
        ''' class maps it to text.
        ''' </summary>
        Private intErrCodeField As ULong
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The two unordered members come first, alphabetically intDateTimeNow then intUserKey.
        ''' They are followed by intStageKey at Order 2, the seven end values at Orders 3 to 9, and
        ''' intErrCode at 10.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property intDateTimeNow() As ULong
            Get
                Return Me.intDateTimeNowField
            End Get
            Set
                If (Me.intDateTimeNowField.Equals(value) <> true) Then
                    Me.intDateTimeNowField = value
                    Me.RaisePropertyChanged("intDateTimeNow")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property intUserKey() As ULong
            Get
                Return Me.intUserKeyField
            End Get
            Set
                If (Me.intUserKeyField.Equals(value) <> true) Then
                    Me.intUserKeyField = value
                    Me.RaisePropertyChanged("intUserKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2, IsRequired:=true)>  _
        Public Property intStageKey() As ULong
            Get
                Return Me.intStageKeyField
            End Get
            Set
                If (Me.intStageKeyField.Equals(value) <> true) Then
                    Me.intStageKeyField = value
                    Me.RaisePropertyChanged("intStageKey")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=3, IsRequired:=true)>  _
        Public Property intS0EndDt() As ULong
            Get
                Return Me.intS0EndDtField
            End Get
            Set
                ' Starting from 0, setting 5 stores the value and raises one event. Setting 5
                ' again finds Equals true and raises nothing.
                If (Me.intS0EndDtField.Equals(value) <> true) Then
                    Me.intS0EndDtField = value
                    Me.RaisePropertyChanged("intS0EndDt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=4, IsRequired:=true)>  _
        Public Property intS1EndDt() As ULong
            Get
                Return Me.intS1EndDtField
            End Get
            Set
                If (Me.intS1EndDtField.Equals(value) <> true) Then
                    Me.intS1EndDtField = value
                    Me.RaisePropertyChanged("intS1EndDt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5, IsRequired:=true)>  _
        Public Property intS2EndDt() As ULong
            Get
                Return Me.intS2EndDtField
            End Get
            Set
                If (Me.intS2EndDtField.Equals(value) <> true) Then
                    Me.intS2EndDtField = value
                    Me.RaisePropertyChanged("intS2EndDt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6, IsRequired:=true)>  _
        Public Property intS3EndDt() As ULong
            Get
                Return Me.intS3EndDtField
            End Get
            Set
                If (Me.intS3EndDtField.Equals(value) <> true) Then
                    Me.intS3EndDtField = value
                    Me.RaisePropertyChanged("intS3EndDt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=7, IsRequired:=true)>  _
        Public Property intS4EndDt() As ULong
            Get
                Return Me.intS4EndDtField
            End Get
            Set
                If (Me.intS4EndDtField.Equals(value) <> true) Then
                    Me.intS4EndDtField = value
                    Me.RaisePropertyChanged("intS4EndDt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8, IsRequired:=true)>  _
        Public Property intS5EndDt() As ULong
            Get
                Return Me.intS5EndDtField
            End Get
            Set
                If (Me.intS5EndDtField.Equals(value) <> true) Then
                    Me.intS5EndDtField = value
                    Me.RaisePropertyChanged("intS5EndDt")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute(Order:=9, IsRequired:=true)>  _
        Public Property intS6EndDt() As ULong
            Get
                Return Me.intS6EndDtField
            End Get
            Set
                If (Me.intS6EndDtField.Equals(value) <> true) Then
                    Me.intS6EndDtField = value
                    Me.RaisePropertyChanged("intS6EndDt")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 is the highest in this contract and the member is required, so intErrCode is
        ''' always the last element written.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=10, IsRequired:=true)>  _
        Public Property intErrCode() As ULong
            Get
                Return Me.intErrCodeField
            End Get
            Set
                If (Me.intErrCodeField.Equals(value) <> true) Then
                    Me.intErrCodeField = value
                    Me.RaisePropertyChanged("intErrCode")
                End If
            End Set
        End Property
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
