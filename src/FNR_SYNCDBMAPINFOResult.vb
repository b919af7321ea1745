' Holds one row of a LINQ to SQL query result: a SmallInt map id, a Bit flag, Integer row-id,
' session, result and status columns, and DateTime columns. All of them are nullable. LINQ to SQL
' reads each ColumnAttribute, finds the column by the property name, and writes the value straight
' into the private field named by Storage, so the Set blocks run only when application code
' assigns. Every setter compares with the stored value and assigns only when they differ. No
' change event is raised either way. A database NULL arrives as Nothing in the matching field.
Imports System
Imports System.Data.Linq
Imports System.Data.Linq.Mapping

''' <summary>
''' There is no TableAttribute, so LINQ to SQL can materialize instances from a query's rows but
''' cannot treat them as table entities. The type has no key, no association and no change-tracking
''' hooks.
''' </summary>
Public Class FNR_SYNCDBMAPINFOResult
    
    ''' <summary>
    ''' SmallInt maps to Short, so a value must lie between -32768 and 32767. It is the only Short
    ''' field here; the other id and counter fields are 32-bit Integer.
    ''' </summary>
    Private _SYNCDBMAPID As System.Nullable(Of Short)
    
    ''' <summary>
    ''' Bit maps to Nullable(Of Boolean), which has three states: True, False, and Nothing for a
    ''' NULL column. A caller writing If IS_REPLAY must handle Nothing, for example with
    ''' GetValueOrDefault(), which yields False.
    ''' </summary>
    Private _IS_REPLAY As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' A SQL Int maps to Integer, so the range is -2147483648 to 2147483647. Nothing here adds to
    ''' or checks the value.
    ''' </summary>
    Private _NEXT_ADD_SYNCROWID As System.Nullable(Of Integer)
    
    Private _NEXT_DELETE_SYNCROWID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' A SQL DateTime maps to Date with no time-zone offset attached. Comparing it with local or
    ''' UTC time therefore depends on how the stored value was written.
    ''' </summary>
    Private _NEXT_UPDATE_SEND_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_ADD_SYNCROWID As System.Nullable(Of Integer)
    
    Private _RECEIVE_ATTEMPT_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_COMPLETE_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_DELETE_SYNCROWID As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Int code with no enumeration or range defined in this class; the setter accepts any Integer
    ''' or Nothing.
    ''' </summary>
    Private _RECEIVE_RESULT As System.Nullable(Of Integer)
    
    Private _RECEIVE_SESSIONID As System.Nullable(Of Integer)
    
    Private _RECEIVE_SUCCESS_DATE As System.Nullable(Of Date)
    
    Private _RECEIVE_UPDATE_DATE As System.Nullable(Of Date)
    
    Private _SEND_ADD_SYNCROWID As System.Nullable(Of Integer)
    
    Private _SEND_ATTEMPT_DATE As System.Nullable(Of Date)
    
    Private _SEND_COMPLETE_DATE As System.Nullable(Of Date)
    
    Private _SEND_DELETE_SYNCROWID As System.Nullable(Of Integer)
    
    Private _SEND_SESSIONID As System.Nullable(Of Integer)
    
    Private _SEND_SNAPSHOT_DATE As System.Nullable(Of Date)
    
    Private _SEND_SUCCESS_DATE As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Another plain Int code. Like RECEIVE_RESULT, it is stored exactly as read, with no
    ''' translation.
    ''' </summary>
    Private _SEND_SYNC_STATUS As System.Nullable(Of Integer)
    
    Private _SEND_UPDATE_SEND_DATE As System.Nullable(Of Date)
    
    ''' <summary>
    ''' A public parameterless constructor lets LINQ to SQL create the instance before it fills the
    ''' storage fields. Until then every field is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Storage names the private field that LINQ to SQL writes during materialization, bypassing
    ''' the Set block. No Name is given, so the column is matched by the property name.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set
            ' Nullable Equals counts two Nothing values as equal and Nothing against a value as
            ' unequal. Stored Nothing, new 7: assigns. Stored 7, new 7: skips. Stored 7, new
            ' Nothing: assigns Nothing.
            If ((Me._SYNCDBMAPID.Equals(value) = false)) Then
                Me._SYNCDBMAPID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_IS_REPLAY", DbType:="Bit")>  _
    Public Property IS_REPLAY() As System.Nullable(Of Boolean)
        Get
            Return Me._IS_REPLAY
        End Get
        Set
            ' Same rule for Boolean. Stored Nothing, new False: unequal, so False is stored.
            ' Stored False, new False: the assignment is skipped.
            If ((Me._IS_REPLAY.Equals(value) = false)) Then
                Me._IS_REPLAY = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_ADD_SYNCROWID", DbType:="Int")>  _
    Public Property NEXT_ADD_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._NEXT_ADD_SYNCROWID
        End Get
        Set
            ' The comparison only avoids rewriting an equal value. No range or ordering check is
            ' made, so any Integer, negative or zero included, is stored.
            If ((Me._NEXT_ADD_SYNCROWID.Equals(value) = false)) Then
                Me._NEXT_ADD_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_DELETE_SYNCROWID", DbType:="Int")>  _
    Public Property NEXT_DELETE_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._NEXT_DELETE_SYNCROWID
        End Get
        Set
            If ((Me._NEXT_DELETE_SYNCROWID.Equals(value) = false)) Then
                Me._NEXT_DELETE_SYNCROWID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DateTime column held as Nullable(Of Date). Values can fall outside the SQL DateTime range
    ''' (which starts in 1753) if code assigns them, because nothing here limits them.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NEXT_UPDATE_SEND_DATE", DbType:="DateTime")>  _
    Public Property NEXT_UPDATE_SEND_DATE() As System.Nullable(Of Date)
        Get
            Return Me._NEXT_UPDATE_SEND_DATE
        End Get
        Set
            ' Date equality compares ticks only and ignores Kind. A new value with the same ticks
            ' but a different Kind counts as equal, so the old value and its Kind are kept.
            If ((Me._NEXT_UPDATE_SEND_DATE.Equals(value) = false)) Then
                Me._NEXT_UPDATE_SEND_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_ADD_SYNCROWID", DbType:="Int")>  _
    Public Property RECEIVE_ADD_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_ADD_SYNCROWID
        End Get
        Set
            If ((Me._RECEIVE_ADD_SYNCROWID.Equals(value) = false)) Then
                Me._RECEIVE_ADD_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_ATTEMPT_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_ATTEMPT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_ATTEMPT_DATE
        End Get
        Set
            If ((Me._RECEIVE_ATTEMPT_DATE.Equals(value) = false)) Then
                Me._RECEIVE_ATTEMPT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_COMPLETE_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_COMPLETE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_COMPLETE_DATE
        End Get
        Set
            If ((Me._RECEIVE_COMPLETE_DATE.Equals(value) = false)) Then
                Me._RECEIVE_COMPLETE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_DELETE_SYNCROWID", DbType:="Int")>  _
    Public Property RECEIVE_DELETE_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_DELETE_SYNCROWID
        End Get
        Set
            If ((Me._RECEIVE_DELETE_SYNCROWID.Equals(value) = false)) Then
                Me._RECEIVE_DELETE_SYNCROWID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int result column, filled straight into _RECEIVE_RESULT on load; later assignments go
    ''' through the compare-then-assign setter below.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_RESULT", DbType:="Int")>  _
    Public Property RECEIVE_RESULT() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_RESULT
        End Get
        Set
            If ((Me._RECEIVE_RESULT.Equals(value) = false)) Then
                Me._RECEIVE_RESULT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_SESSIONID", DbType:="Int")>  _
    Public Property RECEIVE_SESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._RECEIVE_SESSIONID
        End Get
        Set
            If ((Me._RECEIVE_SESSIONID.Equals(value) = false)) Then
                Me._RECEIVE_SESSIONID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_SUCCESS_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_SUCCESS_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_SUCCESS_DATE
        End Get
        Set
            If ((Me._RECEIVE_SUCCESS_DATE.Equals(value) = false)) Then
                Me._RECEIVE_SUCCESS_DATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The receive-side DateTime columns all map the same way. Each is independent, and nothing
    ''' enforces an order such as attempt before success.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_RECEIVE_UPDATE_DATE", DbType:="DateTime")>  _
    Public Property RECEIVE_UPDATE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._RECEIVE_UPDATE_DATE
        End Get
        Set
            If ((Me._RECEIVE_UPDATE_DATE.Equals(value) = false)) Then
                Me._RECEIVE_UPDATE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_ADD_SYNCROWID", DbType:="Int")>  _
    Public Property SEND_ADD_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_ADD_SYNCROWID
        End Get
        Set
            If ((Me._SEND_ADD_SYNCROWID.Equals(value) = false)) Then
                Me._SEND_ADD_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_ATTEMPT_DATE", DbType:="DateTime")>  _
    Public Property SEND_ATTEMPT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_ATTEMPT_DATE
        End Get
        Set
            If ((Me._SEND_ATTEMPT_DATE.Equals(value) = false)) Then
                Me._SEND_ATTEMPT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_COMPLETE_DATE", DbType:="DateTime")>  _
    Public Property SEND_COMPLETE_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_COMPLETE_DATE
        End Get
        Set
            If ((Me._SEND_COMPLETE_DATE.Equals(value) = false)) Then
                Me._SEND_COMPLETE_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_DELETE_SYNCROWID", DbType:="Int")>  _
    Public Property SEND_DELETE_SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_DELETE_SYNCROWID
        End Get
        Set
            If ((Me._SEND_DELETE_SYNCROWID.Equals(value) = false)) Then
                Me._SEND_DELETE_SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SESSIONID", DbType:="Int")>  _
    Public Property SEND_SESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_SESSIONID
        End Get
        Set
            If ((Me._SEND_SESSIONID.Equals(value) = false)) Then
                Me._SEND_SESSIONID = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' DateTime column on the send side, mapped and compared exactly like the other Date properties
    ''' in this class.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SNAPSHOT_DATE", DbType:="DateTime")>  _
    Public Property SEND_SNAPSHOT_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_SNAPSHOT_DATE
        End Get
        Set
            If ((Me._SEND_SNAPSHOT_DATE.Equals(value) = false)) Then
                Me._SEND_SNAPSHOT_DATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SUCCESS_DATE", DbType:="DateTime")>  _
    Public Property SEND_SUCCESS_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_SUCCESS_DATE
        End Get
        Set
            If ((Me._SEND_SUCCESS_DATE.Equals(value) = false)) Then
                Me._SEND_SUCCESS_DATE = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Int status column; any Integer value or Nothing is accepted unchanged.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_SYNC_STATUS", DbType:="Int")>  _
    Public Property SEND_SYNC_STATUS() As System.Nullable(Of Integer)
        Get
            Return Me._SEND_SYNC_STATUS
        End Get
        Set
            If ((Me._SEND_SYNC_STATUS.Equals(value) = false)) Then
                Me._SEND_SYNC_STATUS = value
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' Last mapped column; its setter follows the same compare-then-assign rule as every other
    ''' property here.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SEND_UPDATE_SEND_DATE", DbType:="DateTime")>  _
    Public Property SEND_UPDATE_SEND_DATE() As System.Nullable(Of Date)
        Get
            Return Me._SEND_UPDATE_SEND_DATE
        End Get
        Set
            If ((Me._SEND_UPDATE_SEND_DATE.Equals(value) = false)) Then
                Me._SEND_UPDATE_SEND_DATE = value
            End If
        End Set
    End Property
End Class
