' Maps one row of the JALTAREX_SYNCROW_FILE result set onto nine properties through LINQ to SQL
' ColumnAttribute entries. Storage points each column at its private field, and LINQ to SQL fills
' those fields directly when it builds a row. The setters use the same compare-then-assign pattern
' and have no other effect. Three of the columns are text, with lengths fixed or capped by their
' DbType.
Imports System.Data.Linq.Mapping


''' <summary>
''' Typed row for JALTAREX_SYNCROW_FILE results. Columns are matched by the Name in each ColumnAttribute,
''' and every property type accepts Nothing.
''' </summary>
Public Class JALTAREX_SYNCROW_FILEResult


    Private _SYNCROWFILEAPPLYDATE As System.Nullable(Of Date)

    Private _SYNCROWFILEFILEHASH As String

    Private _SYNCROWFILEFILEID As System.Nullable(Of System.Guid)

    Private _SYNCROWFILEFILENAME As String

    ''' <summary>
    ''' Byte matches TinyInt, so this column's values range from 0 to 255. A negative or larger
    ''' value cannot be held.
    ''' </summary>
    Private _SYNCROWFILEFOLDERID As System.Nullable(Of Byte)

    Private _SYNCROWFILELASTWRITETIME As System.Nullable(Of Date)

    Private _SYNCROWFILEOPERATIONTYPENUM As String

    Private _SYNCROWFILEORIGIN_SYNCDBID As System.Nullable(Of Short)

    Private _SYNCROWFILESYNCROWID As System.Nullable(Of Integer)


    ''' <summary>
    ''' LINQ to SQL needs this parameterless constructor to create each row before it writes the
    ''' Storage fields.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWFILEAPPLYDATE", DbType:="DateTime", Name:="SYNCROW FILE APPLYDATE")> _
    Public Property SYNCROWFILEAPPLYDATE() As System.Nullable(Of Date)
        Get
            Return Me._SYNCROWFILEAPPLYDATE
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If ((Me._SYNCROWFILEAPPLYDATE.Equals(value) = False)) Then
                Me._SYNCROWFILEAPPLYDATE = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Char(34) is fixed length, so SQL Server returns a stored value shorter than 34 characters
    ''' padded with trailing spaces. Comparisons against this property then need the padded form or
    ''' a Trim.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWFILEFILEHASH", DbType:="Char(34)", Name:="SYNCROW FILE FILEHASH")> _
    Public Property SYNCROWFILEFILEHASH() As String
        Get
            Return Me._SYNCROWFILEFILEHASH
        End Get
        Set(ByVal value As String)
            ' The ordinal comparison is exact. A value that differs only by trailing spaces or
            ' letter case counts as changed and is stored.
            If (String.Equals(Me._SYNCROWFILEFILEHASH, value) = False) Then
                Me._SYNCROWFILEFILEHASH = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWFILEFILEID", DbType:="UniqueIdentifier", Name:="SYNCROW FILE FILEID")> _
    Public Property SYNCROWFILEFILEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._SYNCROWFILEFILEID
        End Get
        Set(ByVal value As System.Nullable(Of System.Guid))
            If ((Me._SYNCROWFILEFILEID.Equals(value) = False)) Then
                Me._SYNCROWFILEFILEID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' Same NVarChar(512) limit as the ROWINFO column of the delete result. The property itself
    ''' does not check length.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWFILEFILENAME", DbType:="NVarChar(512)", Name:="SYNCROW FILE FILENAME")> _
    Public Property SYNCROWFILEFILENAME() As String
        Get
            Return Me._SYNCROWFILEFILENAME
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SYNCROWFILEFILENAME, value) = False) Then
                Me._SYNCROWFILEFILENAME = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWFILEFOLDERID", DbType:="TinyInt", Name:="SYNCROW FILE FOLDERID")> _
    Public Property SYNCROWFILEFOLDERID() As System.Nullable(Of Byte)
        Get
            Return Me._SYNCROWFILEFOLDERID
        End Get
        Set(ByVal value As System.Nullable(Of Byte))
            If ((Me._SYNCROWFILEFOLDERID.Equals(value) = False)) Then
                Me._SYNCROWFILEFOLDERID = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWFILELASTWRITETIME", DbType:="DateTime", Name:="SYNCROW FILE LASTWRITETIME")> _
    Public Property SYNCROWFILELASTWRITETIME() As System.Nullable(Of Date)
        Get
            Return Me._SYNCROWFILELASTWRITETIME
        End Get
        Set(ByVal value As System.Nullable(Of Date))
            If ((Me._SYNCROWFILELASTWRITETIME.Equals(value) = False)) Then
                Me._SYNCROWFILELASTWRITETIME = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' The column is text of at most two characters, and the property keeps it as a String. Code
    ''' that expects a number must convert it explicitly.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWFILEOPERATIONTYPENUM", DbType:="NVarChar(2)", Name:="SYNCROW FILE OPERATIONTYPENUM")> _
    Public Property SYNCROWFILEOPERATIONTYPENUM() As String
        Get
            Return Me._SYNCROWFILEOPERATIONTYPENUM
        End Get
        Set(ByVal value As String)
            If (String.Equals(Me._SYNCROWFILEOPERATIONTYPENUM, value) = False) Then
                Me._SYNCROWFILEOPERATIONTYPENUM = value
            End If
        End Set
    End Property


    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWFILEORIGIN_SYNCDBID", DbType:="SmallInt", Name:="SYNCROW FILE ORIGIN_SYNCDBID")> _
    Public Property SYNCROWFILEORIGIN_SYNCDBID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCROWFILEORIGIN_SYNCDBID
        End Get
        Set(ByVal value As System.Nullable(Of Short))
            If ((Me._SYNCROWFILEORIGIN_SYNCDBID.Equals(value) = False)) Then
                Me._SYNCROWFILEORIGIN_SYNCDBID = value
            End If
        End Set
    End Property


    ''' <summary>
    ''' SYNCROWID appears in all three result types as an Int column mapped to Integer.
    ''' </summary>
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWFILESYNCROWID", DbType:="Int", Name:="SYNCROW FILE SYNCROWID")> _
    Public Property SYNCROWFILESYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWFILESYNCROWID
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            If ((Me._SYNCROWFILESYNCROWID.Equals(value) = False)) Then
                Me._SYNCROWFILESYNCROWID = value
            End If
        End Set
    End Property

End Class
