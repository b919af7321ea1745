' Maps rows of dbo.OPPORTUNITY onto OPPORTUNITY objects through LINQ to SQL attributes; unlike the
' other entities beside it, this one has a primary key, so a DataContext can track, update and
' delete it. Each property keeps its value in a private field. The Column attribute's Storage
' names that field, so loaded rows bypass the setters. Each setter writes only when the value
' differs and raises no notification, so LINQ to SQL finds edits by comparing each tracked object
' with the values it copied at load. No property derives its value from another; every column is
' stored as set.
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' Because OPPORTUNITYID is the key, one DataContext returns the same object for every query that
''' yields the same row, and update or delete statements locate the row by this key plus the checked
''' columns.
''' </summary>
<Table(Name:="dbo.OPPORTUNITY")>
Public Class OPPORTUNITY
    
    Dim _OPPORTUNITYID As Guid
    ''' <summary>
    ''' IsPrimaryKey without IsDbGenerated means the database does not supply this value, so a
    ''' caller must assign the Guid before InsertOnSubmit. Changing it on a tracked object changes
    ''' its identity, which LINQ to SQL does not allow on submit.
    ''' </summary>
    <Column(Storage := "_OPPORTUNITYID", DbType := "UniqueIdentifier NOT NULL", IsPrimaryKey := True)>  _
    Public Property OPPORTUNITYID() As Guid
        Get
            Return _OPPORTUNITYID
        End Get
        Set(value As Guid)
            If _OPPORTUNITYID <> value Then
                Me._OPPORTUNITYID = value
            End If
        End Set
    End Property
    
    Dim _ACCESS_LEVEL As String
    ''' <summary>
    ''' The column accepts at most 7 characters and no null; the setter enforces neither, so a
    ''' longer string or Nothing fails only when the row is written.
    ''' </summary>
    <Column(Storage := "_ACCESS_LEVEL", DbType := "NVarChar(7) NOT NULL", CanBeNull := False)>  _
    Public Property ACCESS_LEVEL() As String
        Get
            Return _ACCESS_LEVEL
        End Get
        Set(value As String)
            If Not String.Equals(_ACCESS_LEVEL, value) Then
                Me._ACCESS_LEVEL = value
            End If
        End Set
    End Property
    
    Dim _ACTUAL_CLOSE_DATE As Nullable(Of Date)
    ''' <summary>
    ''' Nullable because the column allows NULL; HasValue is False until a close date is set.
    ''' </summary>
    <Column(Storage := "_ACTUAL_CLOSE_DATE", DbType := "DateTime")>  _
    Public Property ACTUAL_CLOSE_DATE() As Nullable(Of DateTime)
        Get
            Return _ACTUAL_CLOSE_DATE
        End Get
        Set(value As Nullable(Of DateTime))
            ' Equals rather than <>: VB's <> on Nullable values yields Nothing when either side is
            ' Nothing, which If treats as False, so clearing the date or setting it for the first
            ' time would otherwise be ignored.
            If Not _ACTUAL_CLOSE_DATE.Equals(value) Then
                Me._ACTUAL_CLOSE_DATE = value
            End If
        End Set
    End Property
    
    Dim _ASSOCIATED_WITH As String
    <Column(Storage := "_ASSOCIATED_WITH", DbType := "NVarChar(2000)")>  _
    Public Property ASSOCIATED_WITH() As String
        Get
            Return _ASSOCIATED_WITH
        End Get
        Set(value As String)
            ' Shared String.Equals accepts Nothing on either side and compares ordinally, so
            ' changing only letter case, or going from Nothing to "", counts as an edit that will
            ' be written.
            If Not String.Equals(_ASSOCIATED_WITH, value) Then
                Me._ASSOCIATED_WITH = value
            End If
        End Set
    End Property
    
    Dim _Budget As String
    <Column(Storage := "_Budget", DbType := "NVarChar(50)")>  _
    Public Property Budget() As String
        Get
            Return _Budget
        End Get
        Set(value As String)
            If Not String.Equals(_Budget, value) Then
                Me._Budget = value
            End If
        End Set
    End Property
    
    Dim _COMPANY As String
    <Column(Storage := "_COMPANY", DbType := "NVarChar(450)")>  _
    Public Property COMPANY() As String
        Get
            Return _COMPANY
        End Get
        Set(value As String)
            If Not String.Equals(_COMPANY, value) Then
                Me._COMPANY = value
            End If
        End Set
    End Property
    
    Dim _COMPETITOR As String
    <Column(Storage := "_COMPETITOR", DbType := "NVarChar(128)")>  _
    Public Property COMPETITOR() As String
        Get
            Return _COMPETITOR
        End Get
        Set(value As String)
            If Not String.Equals(_COMPETITOR, value) Then
                Me._COMPETITOR = value
            End If
        End Set
    End Property
    
    Dim _CONTACT As String
    <Column(Storage := "_CONTACT", DbType := "NVarChar(450)")>  _
    Public Property CONTACT() As String
        Get
            Return _CONTACT
        End Get
        Set(value As String)
            If Not String.Equals(_CONTACT, value) Then
                Me._CONTACT = value
            End If
        End Set
    End Property
    
    Dim _CONTACTID As Nullable(Of Guid)
    <Column(Storage := "_CONTACTID", DbType := "UniqueIdentifier")>  _
    Public Property CONTACTID() As Nullable(Of Guid)
        Get
            Return _CONTACTID
        End Get
        Set(value As Nullable(Of Guid))
            If Not _CONTACTID.Equals(value) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property
    
    Dim _CREATE_DATE As Date
    <Column(Storage := "_CREATE_DATE", DbType := "DateTime NOT NULL")>  _
    Public Property CREATE_DATE() As DateTime
        Get
            Return _CREATE_DATE
        End Get
        Set(value As DateTime)
            If _CREATE_DATE <> value Then
                Me._CREATE_DATE = value
            End If
        End Set
    End Property
    
    Dim _CurrentlyUsing As String
    ''' <summary>
    ''' The column name contains spaces, so Name gives it exactly as the database spells it; LINQ
    ''' queries still refer to the property CurrentlyUsing.
    ''' </summary>
    <Column(Name:="Currently Using", Storage := "_CurrentlyUsing", DbType := "NVarChar(50)")>  _
    Public Property CurrentlyUsing() As String
        Get
            Return _CurrentlyUsing
        End Get
        Set(value As String)
            If Not String.Equals(_CurrentlyUsing, value) Then
                Me._CurrentlyUsing = value
            End If
        End Set
    End Property
    
    Dim _DAYS_OPEN As Nullable(Of Integer)
    ''' <summary>
    ''' A nullable Int stored as set; it is not recomputed from OPEN_DATE or ACTUAL_CLOSE_DATE here.
    ''' </summary>
    <Column(Storage := "_DAYS_OPEN", DbType := "Int")>  _
    Public Property DAYS_OPEN() As Nullable(Of Integer)
        Get
            Return _DAYS_OPEN
        End Get
        Set(value As Nullable(Of Integer))
            If Not _DAYS_OPEN.Equals(value) Then
                Me._DAYS_OPEN = value
            End If
        End Set
    End Property
    
    Dim _DecisionBasedOn As String
    ''' <summary>
    ''' Column name with spaces, mapped by Name; values are limited to 70 characters by the column,
    ''' not the setter.
    ''' </summary>
    <Column(Name:="Decision Based on", Storage := "_DecisionBasedOn", DbType := "NVarChar(70)")>  _
    Public Property DecisionBasedOn() As String
        Get
            Return _DecisionBasedOn
        End Get
        Set(value As String)
            If Not String.Equals(_DecisionBasedOn, value) Then
                Me._DecisionBasedOn = value
            End If
        End Set
    End Property
    
    Dim _EDIT_DATE As Nullable(Of Date)
    <Column(Storage := "_EDIT_DATE", DbType := "DateTime")>  _
    Public Property EDIT_DATE() As Nullable(Of DateTime)
        Get
            Return _EDIT_DATE
        End Get
        Set(value As Nullable(Of DateTime))
            If Not _EDIT_DATE.Equals(value) Then
                Me._EDIT_DATE = value
            End If
        End Set
    End Property
    
    Dim _ESTIMATED_CLOSE_DATE As Date
    ''' <summary>
    ''' A new object starts at DateTime.MinValue, which a SQL datetime column cannot store, so this
    ''' NOT NULL column must be assigned before inserting. The same holds for CREATE_DATE and
    ''' OPEN_DATE.
    ''' </summary>
    <Column(Storage := "_ESTIMATED_CLOSE_DATE", DbType := "DateTime NOT NULL")>  _
    Public Property ESTIMATED_CLOSE_DATE() As DateTime
        Get
            Return _ESTIMATED_CLOSE_DATE
        End Get
        Set(value As DateTime)
            If _ESTIMATED_CLOSE_DATE <> value Then
                Me._ESTIMATED_CLOSE_DATE = value
            End If
        End Set
    End Property
    
    Dim _GROSS_MARGIN As Nullable(Of Decimal)
    ''' <summary>
    ''' Decimal(17,2) holds two places after the point and fifteen before, so the largest value it
    ''' stores is 999999999999999.99. A .NET Decimal with more places or a larger magnitude does not
    ''' fit.
    ''' </summary>
    <Column(Storage := "_GROSS_MARGIN", DbType := "Decimal(17,2)")>  _
    Public Property GROSS_MARGIN() As Nullable(Of Decimal)
        Get
            Return _GROSS_MARGIN
        End Get
        Set(value As Nullable(Of Decimal))
            If Not _GROSS_MARGIN.Equals(value) Then
                Me._GROSS_MARGIN = value
            End If
        End Set
    End Property
    
    Dim _IMPORT_DATE As Nullable(Of Date)
    <Column(Storage := "_IMPORT_DATE", DbType := "DateTime")>  _
    Public Property IMPORT_DATE() As Nullable(Of DateTime)
        Get
            Return _IMPORT_DATE
        End Get
        Set(value As Nullable(Of DateTime))
            If Not _IMPORT_DATE.Equals(value) Then
                Me._IMPORT_DATE = value
            End If
        End Set
    End Property
    
    Dim _LAST_EDITED_BY As String
    <Column(Storage := "_LAST_EDITED_BY", DbType := "NVarChar(128)")>  _
    Public Property LAST_EDITED_BY() As String
        Get
            Return _LAST_EDITED_BY
        End Get
        Set(value As String)
            If Not String.Equals(_LAST_EDITED_BY, value) Then
                Me._LAST_EDITED_BY = value
            End If
        End Set
    End Property
    
    Dim _MajorObstacle As String
    ''' <summary>
    ''' UpdateCheck.Never keeps this NVarChar(MAX) text out of the WHERE clause LINQ to SQL builds
    ''' for optimistic concurrency, so a concurrent change to it alone does not cause a conflict on
    ''' submit.
    ''' </summary>
    <Column(Name:="Major Obstacle", Storage := "_MajorObstacle", DbType := "NVarChar(MAX)", UpdateCheck := UpdateCheck.Never)>  _
    Public Property MajorObstacle() As String
        Get
            Return _MajorObstacle
        End Get
        Set(value As String)
            If Not String.Equals(_MajorObstacle, value) Then
                Me._MajorObstacle = value
            End If
        End Set
    End Property
    
    Dim _OPEN_DATE As Date
    <Column(Storage := "_OPEN_DATE", DbType := "DateTime NOT NULL")>  _
    Public Property OPEN_DATE() As DateTime
        Get
            Return _OPEN_DATE
        End Get
        Set(value As DateTime)
            If _OPEN_DATE <> value Then
                Me._OPEN_DATE = value
            End If
        End Set
    End Property
    
    Dim _OPPORTUNITY_FIELD_1 As String
    ''' <summary>
    ''' Only 10 characters fit in this column, against 64 for fields 3 to 8; field 2 is a nullable
    ''' date instead.
    ''' </summary>
    <Column(Storage := "_OPPORTUNITY_FIELD_1", DbType := "NVarChar(10)")>  _
    Public Property OPPORTUNITY_FIELD_1() As String
        Get
            Return _OPPORTUNITY_FIELD_1
        End Get
        Set(value As String)
            If Not String.Equals(_OPPORTUNITY_FIELD_1, value) Then
                Me._OPPORTUNITY_FIELD_1 = value
            End If
        End Set
    End Property
    
    Dim _OPPORTUNITY_FIELD_2 As Nullable(Of Date)
    <Column(Storage := "_OPPORTUNITY_FIELD_2", DbType := "DateTime")>  _
    Public Property OPPORTUNITY_FIELD_2() As Nullable(Of DateTime)
        Get
            Return _OPPORTUNITY_FIELD_2
        End Get
        Set(value As Nullable(Of DateTime))
            If Not _OPPORTUNITY_FIELD_2.Equals(value) Then
                Me._OPPORTUNITY_FIELD_2 = value
            End If
        End Set
    End Property
    
    Dim _OPPORTUNITY_FIELD_3 As String
    <Column(Storage := "_OPPORTUNITY_FIELD_3", DbType := "NVarChar(64)")>  _
    Public Property OPPORTUNITY_FIELD_3() As String
        Get
            Return _OPPORTUNITY_FIELD_3
        End Get
        Set(value As String)
            If Not String.Equals(_OPPORTUNITY_FIELD_3, value) Then
                Me._OPPORTUNITY_FIELD_3 = value
            End If
        End Set
    End Property
    
    Dim _OPPORTUNITY_FIELD_4 As String
    <Column(Storage := "_OPPORTUNITY_FIELD_4", DbType := "NVarChar(64)")>  _
    Public Property OPPORTUNITY_FIELD_4() As String
        Get
            Return _OPPORTUNITY_FIELD_4
        End Get
        Set(value As String)
            If Not String.Equals(_OPPORTUNITY_FIELD_4, value) Then
                Me._OPPORTUNITY_FIELD_4 = value
            End If
        End Set
    End Property
    
    Dim _OPPORTUNITY_FIELD_5 As String
    <Column(Storage := "_OPPORTUNITY_FIELD_5", DbType := "NVarChar(64)")>  _
    Public Property OPPORTUNITY_FIELD_5() As String
        Get
            Return _OPPORTUNITY_FIELD_5
        End Get
        Set(value As String)
            If Not String.Equals(_OPPORTUNITY_FIELD_5, value) Then
                Me._OPPORTUNITY_FIELD_5 = value
            End If
        End Set
    End Property
    
    Dim _OPPORTUNITY_FIELD_6 As String
    <Column(Storage := "_OPPORTUNITY_FIELD_6", DbType := "NVarChar(64)")>  _
    Public Property OPPORTUNITY_FIELD_6() As String
        Get
            Return _OPPORTUNITY_FIELD_6
        End Get
        Set(value As String)
            If Not String.Equals(_OPPORTUNITY_FIELD_6, value) Then
                Me._OPPORTUNITY_FIELD_6 = value
            End If
        End Set
    End Property
    
    Dim _OPPORTUNITY_FIELD_7 As String
    <Column(Storage := "_OPPORTUNITY_FIELD_7", DbType := "NVarChar(64)")>  _
    Public Property OPPORTUNITY_FIELD_7() As String
        Get
            Return _OPPORTUNITY_FIELD_7
        End Get
        Set(value As String)
            If Not String.Equals(_OPPORTUNITY_FIELD_7, value) Then
                Me._OPPORTUNITY_FIELD_7 = value
            End If
        End Set
    End Property
    
    Dim _OPPORTUNITY_FIELD_8 As String
    <Column(Storage := "_OPPORTUNITY_FIELD_8", DbType := "NVarChar(64)")>  _
    Public Property OPPORTUNITY_FIELD_8() As String
        Get
            Return _OPPORTUNITY_FIELD_8
        End Get
        Set(value As String)
            If Not String.Equals(_OPPORTUNITY_FIELD_8, value) Then
                Me._OPPORTUNITY_FIELD_8 = value
            End If
        End Set
    End Property
    
    Dim _OPPORTUNITY_NAME As String
    <Column(Storage := "_OPPORTUNITY_NAME", DbType := "NVarChar(64)")>  _
    Public Property OPPORTUNITY_NAME() As String
        Get
            Return _OPPORTUNITY_NAME
        End Get
        Set(value As String)
            If Not String.Equals(_OPPORTUNITY_NAME, value) Then
                Me._OPPORTUNITY_NAME = value
            End If
        End Set
    End Property
    
    Dim _IS_PRIVATE As Boolean
    ''' <summary>
    ''' A Bit column mapped to Boolean, whereas NOTE.IS_PRIVATE is a TinyInt exposed as Byte.
    ''' </summary>
    <Column(Storage := "_IS_PRIVATE", DbType := "Bit NOT NULL")>  _
    Public Property IS_PRIVATE() As Boolean
        Get
            Return _IS_PRIVATE
        End Get
        Set(value As Boolean)
            If _IS_PRIVATE <> value Then
                Me._IS_PRIVATE = value
            End If
        End Set
    End Property
    
    Dim _PROBABILITY_OF_CLOSE As Byte
    ''' <summary>
    ''' TinyInt and Byte both span 0 to 255; the setter accepts any of these, so any narrower range
    ''' has to be kept by callers.
    ''' </summary>
    <Column(Storage := "_PROBABILITY_OF_CLOSE", DbType := "TinyInt NOT NULL")>  _
    Public Property PROBABILITY_OF_CLOSE() As Byte
        Get
            Return _PROBABILITY_OF_CLOSE
        End Get
        Set(value As Byte)
            If _PROBABILITY_OF_CLOSE <> value Then
                Me._PROBABILITY_OF_CLOSE = value
            End If
        End Set
    End Property
    
    Dim _PROCESS As String
    ''' <summary>
    ''' CanBeNull := False matches the NOT NULL column, but the setter accepts Nothing, so a missing
    ''' value surfaces only when the row is written.
    ''' </summary>
    <Column(Storage := "_PROCESS", DbType := "NVarChar(64) NOT NULL", CanBeNull := False)>  _
    Public Property PROCESS() As String
        Get
            Return _PROCESS
        End Get
        Set(value As String)
            If Not String.Equals(_PROCESS, value) Then
                Me._PROCESS = value
            End If
        End Set
    End Property
    
    Dim _REASON As String
    <Column(Storage := "_REASON", DbType := "NVarChar(128)")>  _
    Public Property REASON() As String
        Get
            Return _REASON
        End Get
        Set(value As String)
            If Not String.Equals(_REASON, value) Then
                Me._REASON = value
            End If
        End Set
    End Property
    
    Dim _RECORD_CREATOR As String
    <Column(Storage := "_RECORD_CREATOR", DbType := "NVarChar(128) NOT NULL", CanBeNull := False)>  _
    Public Property RECORD_CREATOR() As String
        Get
            Return _RECORD_CREATOR
        End Get
        Set(value As String)
            If Not String.Equals(_RECORD_CREATOR, value) Then
                Me._RECORD_CREATOR = value
            End If
        End Set
    End Property
    
    Dim _RECORD_MANAGER As String
    <Column(Storage := "_RECORD_MANAGER", DbType := "NVarChar(128) NOT NULL", CanBeNull := False)>  _
    Public Property RECORD_MANAGER() As String
        Get
            Return _RECORD_MANAGER
        End Get
        Set(value As String)
            If Not String.Equals(_RECORD_MANAGER, value) Then
                Me._RECORD_MANAGER = value
            End If
        End Set
    End Property
    
    Dim _REFERRED_BY As String
    <Column(Storage := "_REFERRED_BY", DbType := "NVarChar(64)")>  _
    Public Property REFERRED_BY() As String
        Get
            Return _REFERRED_BY
        End Get
        Set(value As String)
            If Not String.Equals(_REFERRED_BY, value) Then
                Me._REFERRED_BY = value
            End If
        End Set
    End Property
    
    Dim _STAGE As String
    ''' <summary>
    ''' STAGE text and STAGEID are separate columns; setting one leaves the other unchanged.
    ''' </summary>
    <Column(Storage := "_STAGE", DbType := "NVarChar(64) NOT NULL", CanBeNull := False)>  _
    Public Property STAGE() As String
        Get
            Return _STAGE
        End Get
        Set(value As String)
            If Not String.Equals(_STAGE, value) Then
                Me._STAGE = value
            End If
        End Set
    End Property
    
    Dim _STAGEID As Guid
    <Column(Storage := "_STAGEID", DbType := "UniqueIdentifier NOT NULL")>  _
    Public Property STAGEID() As Guid
        Get
            Return _STAGEID
        End Get
        Set(value As Guid)
            If _STAGEID <> value Then
                Me._STAGEID = value
            End If
        End Set
    End Property
    
    Dim _STATUSNUM As Byte
    ''' <summary>
    ''' STATUSNUM and the STATUS text below are stored independently; the class keeps no link
    ''' between them.
    ''' </summary>
    <Column(Storage := "_STATUSNUM", DbType := "TinyInt NOT NULL")>  _
    Public Property STATUSNUM() As Byte
        Get
            Return _STATUSNUM
        End Get
        Set(value As Byte)
            If _STATUSNUM <> value Then
                Me._STATUSNUM = value
            End If
        End Set
    End Property
    
    Dim _TOTAL As Decimal
    ''' <summary>
    ''' Same Decimal(17,2) limits as GROSS_MARGIN, but NOT NULL, so a new object writes 0 unless
    ''' set.
    ''' </summary>
    <Column(Storage := "_TOTAL", DbType := "Decimal(17,2) NOT NULL")>  _
    Public Property TOTAL() As Decimal
        Get
            Return _TOTAL
        End Get
        Set(value As Decimal)
            If _TOTAL <> value Then
                Me._TOTAL = value
            End If
        End Set
    End Property
    
    Dim _WEIGHTED_TOTAL As Decimal
    ''' <summary>
    ''' Stored as assigned; nothing here recalculates it when TOTAL or PROBABILITY_OF_CLOSE changes.
    ''' </summary>
    <Column(Storage := "_WEIGHTED_TOTAL", DbType := "Decimal(17,2) NOT NULL")>  _
    Public Property WEIGHTED_TOTAL() As Decimal
        Get
            Return _WEIGHTED_TOTAL
        End Get
        Set(value As Decimal)
            If _WEIGHTED_TOTAL <> value Then
                Me._WEIGHTED_TOTAL = value
            End If
        End Set
    End Property
    
    Dim _WhatIsTheirPain As String
    ''' <summary>
    ''' Excluded from the concurrency check like MajorObstacle, and named with spaces in the
    ''' database.
    ''' </summary>
    <Column(Name:="What is their pain", Storage := "_WhatIsTheirPain", DbType := "NVarChar(MAX)", UpdateCheck := UpdateCheck.Never)>  _
    Public Property WhatIsTheirPain() As String
        Get
            Return _WhatIsTheirPain
        End Get
        Set(value As String)
            If Not String.Equals(_WhatIsTheirPain, value) Then
                Me._WhatIsTheirPain = value
            End If
        End Set
    End Property
    
    Dim _PRIVATE As String
    ''' <summary>
    ''' Bracketed because Private is a VB keyword; at most 3 characters, not checked by the setter.
    ''' </summary>
    <Column(Name:="PRIVATE", Storage := "_PRIVATE", DbType := "NVarChar(3) NOT NULL", CanBeNull := False)>  _
    Public Property [PRIVATE]() As String
        Get
            Return _PRIVATE
        End Get
        Set(value As String)
            If Not String.Equals(_PRIVATE, value) Then
                Me._PRIVATE = value
            End If
        End Set
    End Property
    
    Dim _STATUS As String
    ''' <summary>
    ''' NOT NULL and at most 13 characters; the setter checks neither.
    ''' </summary>
    <Column(Storage := "_STATUS", DbType := "NVarChar(13) NOT NULL", CanBeNull := False)>  _
    Public Property STATUS() As String
        Get
            Return _STATUS
        End Get
        Set(value As String)
            If Not String.Equals(_STATUS, value) Then
                Me._STATUS = value
            End If
        End Set
    End Property
    
End Class
