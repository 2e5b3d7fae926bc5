' Defines two WCF data contracts in one XML namespace: a load message and a smaller state-only
' message. The load message carries a timestamp, user and stage keys, seven stage end values, a
' hash key, optional subscriber, session, error and hash strings, and a heartbeat value. The
' state-only message carries just the timestamp, stage key and seven stage end values. Every
' data-member setter stores a new value only when it differs from the current one, then raises
' PropertyChanged. The DataContractSerializer writes unordered members first, alphabetically, then
' the rest by ascending Order, so element sequence follows the attributes rather than source
' order.
Namespace SelvavioWebService

    ''' <summary>
    ''' Serialized element order is intDateTimeNow and subscriberID first, both unordered and sorted
    ''' by name, then intUserKey at Order 2 through intHeartBeatFreq at Order 21. No member uses
    ''' Order 1, which leaves a gap but does not change the sequence.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="strucSelvavioStartLoad", [Namespace]:="http://usage-service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class strucSelvavioStartLoad
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject

        ''' <summary>
        ''' NonSerialized keeps this out of [Serializable] formatters, so a binary copy of the
        ''' object loses any unknown elements kept here. The DataContractSerializer reaches it
        ''' through the ExtensionData property instead.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' The numeric fields are ULong, so they hold 0 through 18,446,744,073,709,551,615 and can
        ''' never be negative. A value of 0 is still written out, because these members are required
        ''' and keep the default EmitDefaultValue of True.
        ''' </summary>
        Private intDateTimeNowField As ULong

        ''' <summary>
        ''' OptionalField affects only [Serializable] formatting: a stream written without this
        ''' field still deserializes and leaves it Nothing. Under the data contract the matching
        ''' member is optional because IsRequired is left False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private subscriberIDField As String

        Private intUserKeyField As ULong

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strSessionIDField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strErrorIDField As String

        Private intStageKeyField As ULong

        Private intS0EndDtField As ULong

        Private intS1EndDtField As ULong

        Private intS2EndDtField As ULong

        Private intS3EndDtField As ULong

        Private intS4EndDtField As ULong

        Private intS5EndDtField As ULong

        Private intS6EndDtField As ULong

        Private intHashKeyField As ULong

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strBlankHashField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strWhiteHashField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strYellowHashField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strBrownHashField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strBlackHashField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strGreyHashField As String

        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private strKeywordsHashField As String

        ''' <summary>
        ''' UShort limits the heartbeat value to 0 through 65535. A larger number must be converted
        ''' first, and VB's checked conversion throws OverflowException for it.
        ''' </summary>
        Private intHeartBeatFreqField As UShort

        ''' <summary>
        ''' Unlike the data members, this setter assigns directly and raises no PropertyChanged, so
        ''' handlers never see extension data change.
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
        ''' This member has no Order, so it sorts ahead of every ordered member. Together with the
        ''' also unordered subscriberID it is written alphabetically, intDateTimeNow first.
        ''' IsRequired makes reading a message without this element throw a SerializationException.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property intDateTimeNow() As ULong
            Get
                Return Me.intDateTimeNowField
            End Get
            Set
                ' Equals compares the numbers by value, so reassigning the current value does
                ' nothing. For example, setting 5 when the field already holds 5 stores nothing
                ' and raises no event.
                If (Me.intDateTimeNowField.Equals(value) <> true) Then
                    Me.intDateTimeNowField = value
                    Me.RaisePropertyChanged("intDateTimeNow")
                End If
            End Set
        End Property

        ''' <summary>
        ''' EmitDefaultValue False means a Nothing value is left out of the XML altogether rather
        ''' than written as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false)>  _
        Public Property subscriberID() As String
            Get
                Return Me.subscriberIDField
            End Get
            Set
                ' ReferenceEquals tests identity, not content. Assigning a different String
                ' instance with the same characters still stores it and raises the event, while
                ' assigning Nothing over Nothing does not.
                If (Object.ReferenceEquals(Me.subscriberIDField, value) <> true) Then
                    Me.subscriberIDField = value
                    Me.RaisePropertyChanged("subscriberID")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Order 2 makes this the first ordered member, written directly after the two unordered
        ''' ones.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2, IsRequired:=true)>  _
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
        ''' Orders 3 and 4 place the session and error strings before intStageKey. Both are optional
        ''' and are omitted when Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=3)>  _
        Public Property strSessionID() As String
            Get
                Return Me.strSessionIDField
            End Get
            Set
                If (Object.ReferenceEquals(Me.strSessionIDField, value) <> true) Then
                    Me.strSessionIDField = value
                    Me.RaisePropertyChanged("strSessionID")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=4)>  _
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
        ''' Required and at Order 5, this sits between the optional strings and the seven stage end
        ''' values. A message that leaves it out fails to deserialize.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=5, IsRequired:=true)>  _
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
        ''' The seven stage end fields S0 to S6 appear in the same relative order here and in
        ''' strucSelvavioStateOnly, so the two contracts stay aligned field by field.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=6, IsRequired:=true)>  _
        Public Property intS0EndDt() As ULong
            Get
                Return Me.intS0EndDtField
            End Get
            Set
                ' The stage end fields are checked and stored independently of each other. Nothing
                ' here requires S0 through S6 to increase or to be set together.
                If (Me.intS0EndDtField.Equals(value) <> true) Then
                    Me.intS0EndDtField = value
                    Me.RaisePropertyChanged("intS0EndDt")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=7, IsRequired:=true)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(Order:=8, IsRequired:=true)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(Order:=9, IsRequired:=true)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(Order:=10, IsRequired:=true)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(Order:=11, IsRequired:=true)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(Order:=12, IsRequired:=true)>  _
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
        ''' Required, so a message missing it fails to deserialize, whereas the seven hash strings
        ''' that follow are all optional and may be absent.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=13, IsRequired:=true)>  _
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

        ''' <summary>
        ''' Orders 14 through 20 keep the seven hash strings contiguous after intHashKey. Each one
        ''' is dropped from the output when it is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=14)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=15)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=16)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=17)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=18)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=19)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=20)>  _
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
        ''' Order 21 makes this the last element written. Because it is required, leaving it out
        ''' fails deserialization, while 0 is written and read like any other value.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=21, IsRequired:=true)>  _
        Public Property intHeartBeatFreq() As UShort
            Get
                Return Me.intHeartBeatFreqField
            End Get
            Set
                If (Me.intHeartBeatFreqField.Equals(value) <> true) Then
                    Me.intHeartBeatFreqField = value
                    Me.RaisePropertyChanged("intHeartBeatFreq")
                End If
            End Set
        End Property

        ''' <summary>
        ''' The event fires only after the backing field is updated, so a handler that reads the
        ''' property back sees the new value.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so code in derived classes can raise the event for its own members. With no
        ''' handlers attached, RaiseEvent does nothing instead of failing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Serialized element order is intDateTimeNow and intStageKey, both unordered and sorted by
    ''' name, then intS0EndDt through intS6EndDt at Orders 2 to 8. This class shares no base type
    ''' with strucSelvavioStartLoad, so values move between the two only by copying member by
    ''' member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="strucSelvavioStateOnly", [Namespace]:="http://usage-service.example/"),  _
     System.SerializableAttribute()>  _
    Public Class strucSelvavioStateOnly
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged, System.Runtime.Serialization.IExtensibleDataObject

        ''' <summary>
        ''' Carries the same NonSerialized handling as the load message, so kept extension data
        ''' survives data-contract round trips but not [Serializable] formatting.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject

        ''' <summary>
        ''' All nine data fields are value types that start at 0, and every data member is required
        ''' and emits defaults. A freshly constructed instance therefore serializes as a complete
        ''' set of zeros.
        ''' </summary>
        Private intDateTimeNowField As ULong

        Private intStageKeyField As ULong

        Private intS0EndDtField As ULong

        Private intS1EndDtField As ULong

        Private intS2EndDtField As ULong

        Private intS3EndDtField As ULong

        Private intS4EndDtField As ULong

        Private intS5EndDtField As ULong

        Private intS6EndDtField As ULong

        ''' <summary>
        ''' As in strucSelvavioStartLoad, unknown elements in a state update are kept here and
        ''' returned on the next serialization.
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
        ''' Alphabetical sorting of the two unordered members puts this element first and
        ''' intStageKey second.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
        Public Property intDateTimeNow() As ULong
            Get
                Return Me.intDateTimeNowField
            End Get
            Set
                ' Same value check as the other ULong setters, so repeated identical state updates
                ' raise no notifications.
                If (Me.intDateTimeNowField.Equals(value) <> true) Then
                    Me.intDateTimeNowField = value
                    Me.RaisePropertyChanged("intDateTimeNow")
                End If
            End Set
        End Property

        ''' <summary>
        ''' Here intStageKey has no Order, while in strucSelvavioStartLoad it has Order 5, so its
        ''' position differs between the two messages.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(IsRequired:=true)>  _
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
        ''' The Order numbers here restart at 2, so they cannot be copied across from
        ''' strucSelvavioStartLoad, where the same field is Order 6.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=2, IsRequired:=true)>  _
        Public Property intS0EndDt() As ULong
            Get
                Return Me.intS0EndDtField
            End Get
            Set
                If (Me.intS0EndDtField.Equals(value) <> true) Then
                    Me.intS0EndDtField = value
                    Me.RaisePropertyChanged("intS0EndDt")
                End If
            End Set
        End Property

        <System.Runtime.Serialization.DataMemberAttribute(Order:=3, IsRequired:=true)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(Order:=4, IsRequired:=true)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(Order:=5, IsRequired:=true)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(Order:=6, IsRequired:=true)>  _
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

        <System.Runtime.Serialization.DataMemberAttribute(Order:=7, IsRequired:=true)>  _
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

        ''' <summary>
        ''' Order 8 makes this the last element. A new member with a higher Order would be written
        ''' after it, while a new unordered member would sort by name among the first two.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=8, IsRequired:=true)>  _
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
        ''' Handlers receive the exact name string passed by each setter. If a property is renamed,
        ''' its string must be updated too, or listeners keep matching the old name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Behaves like the method of the same name in strucSelvavioStartLoad, but each class keeps
        ''' its own event and handler list.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name is passed through unchecked, so a misspelled string reaches handlers as it
            ' is.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
