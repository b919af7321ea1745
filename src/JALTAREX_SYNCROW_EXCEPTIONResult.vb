Imports System.Data.Linq.Mapping


''' <summary>
''' Typed row for JALTAREX_SYNCROW_EXCEPTION results. Columns are matched by the Name in each
''' ColumnAttribute, and every property type accepts Nothing.
''' </summary>
Public Class JALTAREX_SYNCROW_EXCEPTIONResult


    ''' <summary>
    ''' LINQ to SQL fills this field directly, because the ColumnAttribute below names it as
    ''' Storage. Values read from a result set therefore skip the property setter and its equality
    ''' check.
    ''' </summary>
    Private _SYNCDBMAPEXCEPTIONACTIONCODE As String

    ''' <summary>
    ''' Holds Nothing when the ACTIONDATE column is NULL. Otherwise it holds the value as read,
    ''' including the datetime rounding described on the property.
    ''' </summary>
    Private _SYNCDBMAPEXCEPTIONACTIONDATE As System.Nullable(Of Date)

    ''' <summary>
    ''' Nullable Integer matches the SQL Int column, so any 32-bit signed value or NULL fits without
    ''' conversion.
    ''' </summary>
    Private _SYNCDBMAPEXCEPTIONDBERRORCODE As System.Nullable(Of Integer)

    Private _SYNCDBMAPEXCEPTIONDetails As String

    ''' <summary>
    ''' Nullable Byte mirrors the TinyInt column. A NULL in the result leaves HasValue False rather
    ''' than storing 0.
    ''' </summary>
    Private _SYNCDBMAPEXCEPTIONEXCEPTIONCODE As System.Nullable(Of Byte)

    Private _SYNCDBMAPEXCEPTIONREF_ROWEXCEPTIONID As System.Nullable(Of Integer)

    Private _SYNCROWEXCEPTIONROWEXCEPTIONID As System.Nullable(Of Integer)

    ''' <summary>
    ''' ROWID1 to ROWID3 are three separate UniqueIdentifier columns, each kept in its own nullable
    ''' Guid field, so any one of them can be NULL independently of the others.
    ''' </summary>
    Private _SYNCDBMAPEXCEPTIONROWID1 As System.Nullable(Of System.Guid)

    Private _SYNCDBMAPEXCEPTIONROWID2 As System.Nullable(Of System.Guid)

    Private _SYNCDBMAPEXCEPTIONROWID3 As System.Nullable(Of System.Guid)

    Private _SYNCDBMAPEXCEPTIONSESSIONID As System.Nullable(Of Integer)

    ''' <summary>
    ''' SmallInt maps to Short, whose range is -32768 to 32767. This is why the SYNCDBMAPID and
    ''' TABLELUID fields use Short and not Integer.
    ''' </summary>
    Private _SYNCROWEXCEPTIONSYNCDBMAPID As System.Nullable(Of Short)

    Private _SYNCDBMAPEXCEPTIONSYNCROWID As System.Nullable(Of Integer)

    Private _SYNCROWEXCEPTIONTABLELUID As System.Nullable(Of Short)


    ''' <summary>
    ''' LINQ to SQL creates rows through this parameterless constructor, so it must stay public and
    ''' take no arguments.
    ''' </summary>
    Public Sub New()
        ' Only the base Object constructor runs, so every field starts as Nothing until values are
        ' assigned.
        MyBase.New()
    End Sub


    ''' <summary>
    ''' Char(2) is fixed length. SQL Server pads a shorter value with trailing spaces, so "A" reads
    ''' back as "A ". The ordinal check in the setter treats "A" and "A " as different.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONACTIONCODE", DbType:="Char(2)", Name:="SYNCDBMAP EXCEPTION ACTIONCODE")> _
    Public Property SYNCDBMAPEXCEPTIONACTIONCODE() As String
        Get
            ' Returns the raw field, which can be Nothing if the column was NULL or was never set.
            Return Me._SYNCDBMAPEXCEPTIONACTIONCODE
        End Get
        Set(ByVal value As String)
            ' String.Equals is ordinal and null-safe, so a change in case or padding counts as a
            ' change.
            If (String.Equals(Me._SYNCDBMAPEXCEPTIONACTIONCODE, value) = False) Then
                ' The assignment is guarded by the equality test, but no change event or other
                ' side effect follows. Skipping an equal value only avoids a redundant write.
                Me._SYNCDBMAPEXCEPTIONACTIONCODE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' SQL Server datetime keeps about 1/300 s, so stored times end in .000, .003 or .007 s.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONACTIONDATE", DbType:="DateTime", Name:="SYNCDBMAP EXCEPTION ACTIONDATE")> _
    Public Property SYNCDBMAPEXCEPTIONACTIONDATE() As System.Nullable(Of Date)
        Get
            Return Me._SYNCDBMAPEXCEPTIONACTIONDATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            ' Nullable.Equals treats two Nothing values as equal and Nothing against a value as
            ' unequal. For example, stored Nothing and a new date means Equals returns False, so
            ' the date is stored, while Nothing and Nothing leaves the field as it is.
            If ((Me._SYNCDBMAPEXCEPTIONACTIONDATE.Equals(value) = False)) Then
                Me._SYNCDBMAPEXCEPTIONACTIONDATE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Error code column, read as a nullable Int. The column Name contains spaces and must match
    ''' the result column exactly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONDBERRORCODE", DbType:="Int", Name:="SYNCDBMAP EXCEPTION DBERRORCODE")> _
    Public Property SYNCDBMAPEXCEPTIONDBERRORCODE() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPEXCEPTIONDBERRORCODE
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Compares by value, so 0 and Nothing count as different. Setting 0 over a stored
            ' Nothing writes the 0.
            If ((Me._SYNCDBMAPEXCEPTIONDBERRORCODE.Equals(value) = False)) Then
                Me._SYNCDBMAPEXCEPTIONDBERRORCODE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' NVarChar(1000) holds at most 1000 characters. Unlike Char, shorter values come back without
    ''' padding.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONDetails", DbType:="NVarChar(1000)", Name:="SYNCDBMAP EXCEPTION Details")> _
    Public Property SYNCDBMAPEXCEPTIONDetails() As String
        Get
            ' Returns the Details text as stored. It can be Nothing when the column is NULL.
            Return Me._SYNCDBMAPEXCEPTIONDetails
        End Get
        Set(ByVal value As String)
            ' The setter does not check length, so a string longer than 1000 characters can sit in
            ' this property. The 1000 limit belongs to the column's DbType only.
            If (String.Equals(Me._SYNCDBMAPEXCEPTIONDetails, value) = False) Then
                Me._SYNCDBMAPEXCEPTIONDetails = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' TinyInt maps to Byte, which is unsigned and holds 0 to 255. Negative values cannot be stored
    ''' in it.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONEXCEPTIONCODE", DbType:="TinyInt", Name:="SYNCDBMAP EXCEPTION EXCEPTIONCODE")> _
    Public Property SYNCDBMAPEXCEPTIONEXCEPTIONCODE() As System.Nullable(Of Byte)
        Get
            ' Returns the nullable Byte, where Nothing stands for a NULL exception code.
            Return Me._SYNCDBMAPEXCEPTIONEXCEPTIONCODE
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            ' Nullable(Of Byte).Equals compares the numeric values. Setting the same code twice
            ' leaves the field untouched.
            If ((Me._SYNCDBMAPEXCEPTIONEXCEPTIONCODE.Equals(value) = False)) Then
                Me._SYNCDBMAPEXCEPTIONEXCEPTIONCODE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Int column whose Name includes REF_ROWEXCEPTIONID. It is mapped like the other Int columns,
    ''' to a nullable Integer.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONREF_ROWEXCEPTIONID", DbType:="Int", Name:="SYNCDBMAP EXCEPTION REF_ROWEXCEPTIONID")> _
    Public Property SYNCDBMAPEXCEPTIONREF_ROWEXCEPTIONID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPEXCEPTIONREF_ROWEXCEPTIONID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' The same nullable equality rule as the other numeric setters: the value is written
            ' only when HasValue or the value itself differs.
            If ((Me._SYNCDBMAPEXCEPTIONREF_ROWEXCEPTIONID.Equals(value) = False)) Then
                Me._SYNCDBMAPEXCEPTIONREF_ROWEXCEPTIONID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' This Name begins "SYNCROW EXCEPTION", while most neighbouring columns begin "SYNCDBMAP
    ''' EXCEPTION". Each Name must match its result column exactly as written.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWEXCEPTIONROWEXCEPTIONID", DbType:="Int", Name:="SYNCROW EXCEPTION ROWEXCEPTIONID")> _
    Public Property SYNCROWEXCEPTIONROWEXCEPTIONID() As System.Nullable(Of Integer)
        Get
            ' Returns the row exception id read from the "SYNCROW EXCEPTION" column, which may be
            ' Nothing.
            Return Me._SYNCROWEXCEPTIONROWEXCEPTIONID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If ((Me._SYNCROWEXCEPTIONROWEXCEPTIONID.Equals(value) = False)) Then
                Me._SYNCROWEXCEPTIONROWEXCEPTIONID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' UniqueIdentifier maps to System.Guid, and a NULL column yields a nullable Guid without a
    ''' value.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONROWID1", DbType:="UniqueIdentifier", Name:="SYNCDBMAP EXCEPTION ROWID1")> _
    Public Property SYNCDBMAPEXCEPTIONROWID1() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBMAPEXCEPTIONROWID1
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Guid equality compares all 16 bytes, so two Guids that differ in any byte are
            ' unequal and the new one is stored.
            If ((Me._SYNCDBMAPEXCEPTIONROWID1.Equals(value) = False)) Then
                Me._SYNCDBMAPEXCEPTIONROWID1 = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONROWID2", DbType:="UniqueIdentifier", Name:="SYNCDBMAP EXCEPTION ROWID2")> _
    Public Property SYNCDBMAPEXCEPTIONROWID2() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBMAPEXCEPTIONROWID2
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Same guard as ROWID1: a value is assigned only when it differs from the stored
            ' ROWID2, with Nothing treated as a distinct state.
            If ((Me._SYNCDBMAPEXCEPTIONROWID2.Equals(value) = False)) Then
                Me._SYNCDBMAPEXCEPTIONROWID2 = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONROWID3", DbType:="UniqueIdentifier", Name:="SYNCDBMAP EXCEPTION ROWID3")> _
    Public Property SYNCDBMAPEXCEPTIONROWID3() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCDBMAPEXCEPTIONROWID3
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            ' Same guard for ROWID3. Equal Guids, or Nothing replaced by Nothing, leave the field
            ' unchanged.
            If ((Me._SYNCDBMAPEXCEPTIONROWID3.Equals(value) = False)) Then
                Me._SYNCDBMAPEXCEPTIONROWID3 = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Session id column, read as a nullable Int in the same way as the other Int columns.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONSESSIONID", DbType:="Int", Name:="SYNCDBMAP EXCEPTION SESSIONID")> _
    Public Property SYNCDBMAPEXCEPTIONSESSIONID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPEXCEPTIONSESSIONID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Nothing compared with any session id is unequal, so the first assigned id is always
            ' stored.
            If ((Me._SYNCDBMAPEXCEPTIONSESSIONID.Equals(value) = False)) Then
                Me._SYNCDBMAPEXCEPTIONSESSIONID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Mapped to a nullable Short. Values outside the SmallInt range cannot be held by this
    ''' property.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWEXCEPTIONSYNCDBMAPID", DbType:="SmallInt", Name:="SYNCROW EXCEPTION SYNCDBMAPID")> _
    Public Property SYNCROWEXCEPTIONSYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCROWEXCEPTIONSYNCDBMAPID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' Compares the Short values, with Nothing unequal to every number, including 0.
            If ((Me._SYNCROWEXCEPTIONSYNCDBMAPID.Equals(value) = False)) Then
                Me._SYNCROWEXCEPTIONSYNCDBMAPID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Int column holding the sync row id. Its Name begins "SYNCDBMAP EXCEPTION".
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPEXCEPTIONSYNCROWID", DbType:="Int", Name:="SYNCDBMAP EXCEPTION SYNCROWID")> _
    Public Property SYNCDBMAPEXCEPTIONSYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCDBMAPEXCEPTIONSYNCROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Writes the new SYNCROWID only when it differs from the current field by nullable
            ' equality.
            If ((Me._SYNCDBMAPEXCEPTIONSYNCROWID.Equals(value) = False)) Then
                Me._SYNCDBMAPEXCEPTIONSYNCROWID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Last mapped column, stored as a nullable Short to match its SmallInt DbType.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWEXCEPTIONTABLELUID", DbType:="SmallInt", Name:="SYNCROW EXCEPTION TABLELUID")> _
    Public Property SYNCROWEXCEPTIONTABLELUID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCROWEXCEPTIONTABLELUID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            ' Same guard as SYNCDBMAPID: for example, a stored 3 replaced by 3 causes no write,
            ' while 3 replaced by Nothing is stored.
            If ((Me._SYNCROWEXCEPTIONTABLELUID.Equals(value) = False)) Then
                Me._SYNCROWEXCEPTIONTABLELUID = value
            End If
        End Set
    End Property

End Class
