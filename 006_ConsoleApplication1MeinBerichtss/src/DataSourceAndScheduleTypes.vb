' Holds the data records for data sources and report schedules, shaped so XmlSerializer can write
' them to XML and read them back in a fixed namespace. Each class keeps its values in private
' fields behind properties. Each setter stores the field and then raises PropertyChanged with the
' property's name, so listeners can follow edits. The shared base classes let one member hold one
' of several concrete types, and the XmlInclude and XmlElement attributes tell the serializer
' which subtypes and element names to expect. The data nests: a Schedule holds a
' ScheduleDefinition, which holds one recurrence pattern, which may hold weekday and month
' selectors.
Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DataSourceReference)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Global.ConsoleApplication1.MeinBerichtsserver.DataSourceDefinition)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(Global.ConsoleApplication1.MeinBerichtsserver.InvalidDataSourceReference))>  _
Partial Public Class DataSourceDefinitionOrReference
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Base for members that may hold a DataSourceReference or one of the other listed variants.
    ''' The XmlInclude attributes on the class let XmlSerializer recognize those subtypes when a
    ''' property is typed as this base, marking each with an xsi:type attribute. The class carries
    ''' no data of its own, only the change event that every subtype reuses.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Subclasses call this through MyBase because Visual Basic allows RaiseEvent only inside the
    ''' class that declares the event, so a derived class cannot raise PropertyChanged directly.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ' Handlers run synchronously before the calling setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class DataSourceReference
    Inherits Global.ConsoleApplication1.MeinBerichtsserver.DataSourceDefinitionOrReference
    
    ''' <summary>
    ''' Holds the reference text exactly as assigned. Nothing here checks that it is non-empty or
    ''' that it resolves to anything. When the value is Nothing, the Reference element is left out
    ''' of the XML.
    ''' </summary>
    Private referenceField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Reference() As String
        Get
            Return Me.referenceField
        End Get
        Set
            Me.referenceField = value
            ' The field is stored before the event fires, so a handler that reads Reference sees
            ' the new value. The event fires on every assignment, even when the value has not
            ' changed.
            MyBase.RaisePropertyChanged("Reference")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class InvalidDataSourceReference
    Inherits Global.ConsoleApplication1.MeinBerichtsserver.DataSourceDefinitionOrReference
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class Schedule
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Schedule declares its own event and RaisePropertyChanged because it inherits Object rather
    ''' than one of the shared bases. The Order values fix the element sequence the serializer
    ''' writes and expects when reading: ScheduleID, Name, Definition, Description, Creator,
    ''' NextRunTime, LastRunTime, ReferencesPresent, State.
    ''' </summary>
    Private scheduleIDField As String
    
    Private nameField As String
    
    ''' <summary>
    ''' Changes made inside the nested definition raise that object's own PropertyChanged, not this
    ''' Schedule's. A listener attached to the Schedule hears about Definition only when the whole
    ''' object is replaced.
    ''' </summary>
    Private definitionField As Global.ConsoleApplication1.MeinBerichtsserver.ScheduleDefinition
    
    Private descriptionField As String
    
    Private creatorField As String
    
    ''' <summary>
    ''' Written to XML only while nextRunTimeFieldSpecified is True. Otherwise the element is left
    ''' out, and a reader gets the default Date value.
    ''' </summary>
    Private nextRunTimeField As Date
    
    ''' <summary>
    ''' Follows XmlSerializer's Specified convention. When reading, the serializer sets this to True
    ''' if a NextRunTime element was present. When writing, False suppresses that element. The
    ''' XmlIgnore attribute on its property keeps the flag itself out of the XML.
    ''' </summary>
    Private nextRunTimeFieldSpecified As Boolean
    
    Private lastRunTimeField As Date
    
    Private lastRunTimeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike the two run times, this Boolean has no Specified partner. It is therefore always
    ''' serialized, as False when it was never set.
    ''' </summary>
    Private referencesPresentField As Boolean
    
    ''' <summary>
    ''' Also always serialized. When unset, it holds the enum's zero value.
    ''' </summary>
    Private stateField As Global.ConsoleApplication1.MeinBerichtsserver.ScheduleStateEnum
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ScheduleID() As String
        Get
            Return Me.scheduleIDField
        End Get
        Set
            Me.scheduleIDField = value
            Me.RaisePropertyChanged("ScheduleID")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("Name")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Definition() As Global.ConsoleApplication1.MeinBerichtsserver.ScheduleDefinition
        Get
            Return Me.definitionField
        End Get
        Set
            ' No null check is made here. Nothing is accepted and causes the Definition element to
            ' be omitted on write.
            Me.definitionField = value
            Me.RaisePropertyChanged("Definition")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("Description")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property Creator() As String
        Get
            Return Me.creatorField
        End Get
        Set
            Me.creatorField = value
            Me.RaisePropertyChanged("Creator")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property NextRunTime() As Date
        Get
            Return Me.nextRunTimeField
        End Get
        Set
            ' Setting the time does not touch NextRunTimeSpecified. For example, assigning a time
            ' while the flag stays False produces XML with no NextRunTime element at all. Only
            ' after NextRunTimeSpecified is set to True does the element appear, between Creator
            ' and LastRunTime.
            Me.nextRunTimeField = value
            Me.RaisePropertyChanged("NextRunTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NextRunTimeSpecified() As Boolean
        Get
            Return Me.nextRunTimeFieldSpecified
        End Get
        Set
            ' Listeners receive the flag change as a separate notification from any change to
            ' NextRunTime itself.
            Me.nextRunTimeFieldSpecified = value
            Me.RaisePropertyChanged("NextRunTimeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property LastRunTime() As Date
        Get
            Return Me.lastRunTimeField
        End Get
        Set
            ' The same rule as NextRunTime applies: assigning a value here leaves
            ' lastRunTimeFieldSpecified as it was, so the flag must be set as well for the time to
            ' be written.
            Me.lastRunTimeField = value
            Me.RaisePropertyChanged("LastRunTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LastRunTimeSpecified() As Boolean
        Get
            Return Me.lastRunTimeFieldSpecified
        End Get
        Set
            Me.lastRunTimeFieldSpecified = value
            Me.RaisePropertyChanged("LastRunTimeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property ReferencesPresent() As Boolean
        Get
            Return Me.referencesPresentField
        End Get
        Set
            Me.referencesPresentField = value
            Me.RaisePropertyChanged("ReferencesPresent")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property State() As Global.ConsoleApplication1.MeinBerichtsserver.ScheduleStateEnum
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
            Me.RaisePropertyChanged("State")
        End Set
    End Property
    
    ''' <summary>
    ''' Protected, so a subclass could call it. Within this document, only Schedule's own setters
    ''' use it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class ScheduleDefinition
    Inherits Global.ConsoleApplication1.MeinBerichtsserver.ScheduleDefinitionOrReference
    
    ''' <summary>
    ''' ScheduleDefinition raises its notifications through MyBase because the event is declared on
    ''' ScheduleDefinitionOrReference. Its elements are written in this order: StartDateTime, then
    ''' EndDate when flagged, then one recurrence element.
    ''' </summary>
    Private startDateTimeField As Date
    
    Private endDateField As Date
    
    ''' <summary>
    ''' Example: if EndDate is assigned but EndDateSpecified stays False, no EndDate element is
    ''' written. A reader that receives such XML leaves EndDate at its default and EndDateSpecified
    ''' False.
    ''' </summary>
    Private endDateFieldSpecified As Boolean
    
    ''' <summary>
    ''' Holds exactly one recurrence pattern. The five XmlElement attributes on Item map each
    ''' concrete subtype to its own element name at position 2. The element name, not an xsi:type
    ''' attribute, tells a reader which class to build.
    ''' </summary>
    Private itemField As Global.ConsoleApplication1.MeinBerichtsserver.RecurrencePattern
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property StartDateTime() As Date
        Get
            Return Me.startDateTimeField
        End Get
        Set
            ' StartDateTime has no Specified flag, so it is always written, as the default Date
            ' value when never assigned.
            Me.startDateTimeField = value
            MyBase.RaisePropertyChanged("StartDateTime")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property EndDate() As Date
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            MyBase.RaisePropertyChanged("EndDate")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EndDateSpecified() As Boolean
        Get
            Return Me.endDateFieldSpecified
        End Get
        Set
            Me.endDateFieldSpecified = value
            MyBase.RaisePropertyChanged("EndDateSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("MonthlyRecurrence", GetType(Global.ConsoleApplication1.MeinBerichtsserver.MonthlyRecurrence), Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute("WeeklyRecurrence", GetType(Global.ConsoleApplication1.MeinBerichtsserver.WeeklyRecurrence), Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute("MonthlyDOWRecurrence", GetType(Global.ConsoleApplication1.MeinBerichtsserver.MonthlyDOWRecurrence), Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute("MinuteRecurrence", GetType(Global.ConsoleApplication1.MeinBerichtsserver.MinuteRecurrence), Order:=2),  _
     System.Xml.Serialization.XmlElementAttribute("DailyRecurrence", GetType(Global.ConsoleApplication1.MeinBerichtsserver.DailyRecurrence), Order:=2)>  _
    Public Property Item() As Global.ConsoleApplication1.MeinBerichtsserver.RecurrencePattern
        Get
            ' When writing, the serializer picks the element name from the runtime type. A
            ' WeeklyRecurrence is written as a WeeklyRecurrence element, and a DailyRecurrence as
            ' a DailyRecurrence element. An object whose type is not among the five listed, such
            ' as a plain RecurrencePattern, has no element name and cannot be serialized. Nothing
            ' omits the element.
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            MyBase.RaisePropertyChanged("Item")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class DailyRecurrence
    Inherits Global.ConsoleApplication1.MeinBerichtsserver.RecurrencePattern
    
    ''' <summary>
    ''' A plain Integer with no range check. Zero or negative values are stored and serialized as
    ''' given. It is always written because it has no Specified flag.
    ''' </summary>
    Private daysIntervalField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property DaysInterval() As Integer
        Get
            Return Me.daysIntervalField
        End Get
        Set
            Me.daysIntervalField = value
            MyBase.RaisePropertyChanged("DaysInterval")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MinuteRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MonthlyRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(MonthlyDOWRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(WeeklyRecurrence)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DailyRecurrence))>  _
Partial Public Class RecurrencePattern
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Base for the five recurrence kinds. The XmlInclude attributes list them so that a
    ''' RecurrencePattern-typed member can carry any of them with an xsi:type marker. The class
    ''' holds no data, only the event and the helper that subclasses call through MyBase.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class MinuteRecurrence
    Inherits Global.ConsoleApplication1.MeinBerichtsserver.RecurrencePattern
    
    ''' <summary>
    ''' Integer interval, stored and serialized exactly as assigned with no bounds check. It is
    ''' always written, as zero when never set.
    ''' </summary>
    Private minutesIntervalField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property MinutesInterval() As Integer
        Get
            Return Me.minutesIntervalField
        End Get
        Set
            Me.minutesIntervalField = value
            MyBase.RaisePropertyChanged("MinutesInterval")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class WeeklyRecurrence
    Inherits Global.ConsoleApplication1.MeinBerichtsserver.RecurrencePattern
    
    ''' <summary>
    ''' Example: with WeeksInterval = 2 and WeeksIntervalSpecified still False, only DaysOfWeek is
    ''' serialized. Setting the flag to True adds a WeeksInterval element holding 2 before it.
    ''' </summary>
    Private weeksIntervalField As Integer
    
    Private weeksIntervalFieldSpecified As Boolean
    
    ''' <summary>
    ''' The same selector type is used by MonthlyDOWRecurrence. Replacing this object raises
    ''' DaysOfWeek here, but toggling a day on the existing selector raises an event only on the
    ''' selector itself.
    ''' </summary>
    Private daysOfWeekField As Global.ConsoleApplication1.MeinBerichtsserver.DaysOfWeekSelector
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property WeeksInterval() As Integer
        Get
            Return Me.weeksIntervalField
        End Get
        Set
            Me.weeksIntervalField = value
            MyBase.RaisePropertyChanged("WeeksInterval")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WeeksIntervalSpecified() As Boolean
        Get
            Return Me.weeksIntervalFieldSpecified
        End Get
        Set
            ' Assigning WeeksInterval never changes this flag, and assigning this flag never
            ' changes WeeksInterval. The two are independent fields.
            Me.weeksIntervalFieldSpecified = value
            MyBase.RaisePropertyChanged("WeeksIntervalSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property DaysOfWeek() As Global.ConsoleApplication1.MeinBerichtsserver.DaysOfWeekSelector
        Get
            Return Me.daysOfWeekField
        End Get
        Set
            Me.daysOfWeekField = value
            MyBase.RaisePropertyChanged("DaysOfWeek")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class DaysOfWeekSelector
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One Boolean per weekday, in Sunday-first order matching Order values 0 to 6. None has a
    ''' Specified flag, so every day is written on each serialization, as False when not chosen. For
    ''' example, selecting Monday and Friday writes seven elements, two of them True.
    ''' </summary>
    Private sundayField As Boolean
    
    Private mondayField As Boolean
    
    Private tuesdayField As Boolean
    
    Private wednesdayField As Boolean
    
    Private thursdayField As Boolean
    
    Private fridayField As Boolean
    
    Private saturdayField As Boolean
    
    ''' <summary>
    ''' Declares its own event because the class derives from Object rather than from one of the
    ''' shared bases.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Sunday() As Boolean
        Get
            Return Me.sundayField
        End Get
        Set
            Me.sundayField = value
            Me.RaisePropertyChanged("Sunday")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Monday() As Boolean
        Get
            Return Me.mondayField
        End Get
        Set
            Me.mondayField = value
            Me.RaisePropertyChanged("Monday")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Tuesday() As Boolean
        Get
            Return Me.tuesdayField
        End Get
        Set
            Me.tuesdayField = value
            Me.RaisePropertyChanged("Tuesday")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Wednesday() As Boolean
        Get
            Return Me.wednesdayField
        End Get
        Set
            Me.wednesdayField = value
            Me.RaisePropertyChanged("Wednesday")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property Thursday() As Boolean
        Get
            Return Me.thursdayField
        End Get
        Set
            Me.thursdayField = value
            Me.RaisePropertyChanged("Thursday")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Friday() As Boolean
        Get
            Return Me.fridayField
        End Get
        Set
            Me.fridayField = value
            Me.RaisePropertyChanged("Friday")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property Saturday() As Boolean
        Get
            Return Me.saturdayField
        End Get
        Set
            Me.saturdayField = value
            Me.RaisePropertyChanged("Saturday")
        End Set
    End Property
    
    ''' <summary>
    ''' Called only by this class's own setters, each passing the name of the property it just
    ''' changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class MonthlyDOWRecurrence
    Inherits Global.ConsoleApplication1.MeinBerichtsserver.RecurrencePattern
    
    ''' <summary>
    ''' WhichWeek is serialized only while whichWeekFieldSpecified is True. With the flag False, the
    ''' XML carries no week element, and a reader leaves WhichWeek at the enum's zero value.
    ''' </summary>
    Private whichWeekField As Global.ConsoleApplication1.MeinBerichtsserver.WeekNumberEnum
    
    Private whichWeekFieldSpecified As Boolean
    
    ''' <summary>
    ''' Reference type without a Specified flag. Nothing leaves the DaysOfWeek element out, while
    ''' any assigned selector is written with all seven days.
    ''' </summary>
    Private daysOfWeekField As Global.ConsoleApplication1.MeinBerichtsserver.DaysOfWeekSelector
    
    ''' <summary>
    ''' Same handling as DaysOfWeek. Nothing omits the element, and an assigned selector is written
    ''' with all twelve months.
    ''' </summary>
    Private monthsOfYearField As Global.ConsoleApplication1.MeinBerichtsserver.MonthsOfYearSelector
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property WhichWeek() As Global.ConsoleApplication1.MeinBerichtsserver.WeekNumberEnum
        Get
            Return Me.whichWeekField
        End Get
        Set
            ' Assigning a week here leaves WhichWeekSpecified unchanged, so that flag must also be
            ' set for the value to be serialized.
            Me.whichWeekField = value
            MyBase.RaisePropertyChanged("WhichWeek")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property WhichWeekSpecified() As Boolean
        Get
            Return Me.whichWeekFieldSpecified
        End Get
        Set
            Me.whichWeekFieldSpecified = value
            MyBase.RaisePropertyChanged("WhichWeekSpecified")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property DaysOfWeek() As Global.ConsoleApplication1.MeinBerichtsserver.DaysOfWeekSelector
        Get
            Return Me.daysOfWeekField
        End Get
        Set
            Me.daysOfWeekField = value
            MyBase.RaisePropertyChanged("DaysOfWeek")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property MonthsOfYear() As Global.ConsoleApplication1.MeinBerichtsserver.MonthsOfYearSelector
        Get
            Return Me.monthsOfYearField
        End Get
        Set
            Me.monthsOfYearField = value
            MyBase.RaisePropertyChanged("MonthsOfYear")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class MonthsOfYearSelector
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Twelve Booleans in calendar order, with Order values 0 to 11. As with the weekday selector,
    ''' each month is always serialized. Choosing January and July, for example, writes twelve
    ''' elements with only those two True.
    ''' </summary>
    Private januaryField As Boolean
    
    Private februaryField As Boolean
    
    Private marchField As Boolean
    
    Private aprilField As Boolean
    
    Private mayField As Boolean
    
    Private juneField As Boolean
    
    Private julyField As Boolean
    
    Private augustField As Boolean
    
    Private septemberField As Boolean
    
    Private octoberField As Boolean
    
    Private novemberField As Boolean
    
    Private decemberField As Boolean
    
    ''' <summary>
    ''' Declares its own event because the class inherits Object directly. Listeners attached to a
    ''' selector are not told when an owning recurrence replaces it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property January() As Boolean
        Get
            Return Me.januaryField
        End Get
        Set
            Me.januaryField = value
            Me.RaisePropertyChanged("January")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property February() As Boolean
        Get
            Return Me.februaryField
        End Get
        Set
            Me.februaryField = value
            Me.RaisePropertyChanged("February")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property March() As Boolean
        Get
            Return Me.marchField
        End Get
        Set
            Me.marchField = value
            Me.RaisePropertyChanged("March")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property April() As Boolean
        Get
            Return Me.aprilField
        End Get
        Set
            Me.aprilField = value
            Me.RaisePropertyChanged("April")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property May() As Boolean
        Get
            Return Me.mayField
        End Get
        Set
            Me.mayField = value
            Me.RaisePropertyChanged("May")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property June() As Boolean
        Get
            Return Me.juneField
        End Get
        Set
            Me.juneField = value
            Me.RaisePropertyChanged("June")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property July() As Boolean
        Get
            Return Me.julyField
        End Get
        Set
            Me.julyField = value
            Me.RaisePropertyChanged("July")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property August() As Boolean
        Get
            Return Me.augustField
        End Get
        Set
            Me.augustField = value
            Me.RaisePropertyChanged("August")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property September() As Boolean
        Get
            Return Me.septemberField
        End Get
        Set
            Me.septemberField = value
            Me.RaisePropertyChanged("September")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property October() As Boolean
        Get
            Return Me.octoberField
        End Get
        Set
            Me.octoberField = value
            Me.RaisePropertyChanged("October")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property November() As Boolean
        Get
            Return Me.novemberField
        End Get
        Set
            Me.novemberField = value
            Me.RaisePropertyChanged("November")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property December() As Boolean
        Get
            Return Me.decemberField
        End Get
        Set
            Me.decemberField = value
            Me.RaisePropertyChanged("December")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4927"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.microsoft.com/sqlserver/2005/06/30/reporting/reportingservices")>  _
Partial Public Class MonthlyRecurrence
    Inherits Global.ConsoleApplication1.MeinBerichtsserver.RecurrencePattern
    
    ''' <summary>
    ''' Kept as a String with no parsing or validation here. Whatever text is assigned is written
    ''' verbatim in the Days element and read back unchanged, and Nothing omits the element.
    ''' </summary>
    Private daysField As String
    
    ''' <summary>
    ''' The same selector type as MonthlyDOWRecurrence.MonthsOfYear. Nothing leaves the element out
    ''' of the XML.
    ''' </summary>
    Private monthsOfYearField As Global.ConsoleApplication1.MeinBerichtsserver.MonthsOfYearSelector
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Days() As String
        Get
            Return Me.daysField
        End Get
        Set
            Me.daysField = value
            MyBase.RaisePropertyChanged("Days")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property MonthsOfYear() As Global.ConsoleApplication1.MeinBerichtsserver.MonthsOfYearSelector
        Get
            Return Me.monthsOfYearField
        End Get
        Set
            Me.monthsOfYearField = value
            ' Replacing the selector notifies MonthsOfYear here. Toggling an individual month on
            ' the existing selector notifies only the selector's own listeners.
            MyBase.RaisePropertyChanged("MonthsOfYear")
        End Set
    End Property
End Class
