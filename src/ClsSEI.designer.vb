Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Diagnostics




Public Class PRC_SYNC_LOOKUPLASTSYNCResult2
    
    Private _Column1 As String
    
    Private _SYNCROWID As System.Nullable(Of Integer)
    
    Private _TABLENAME As String
    
    Private _TABLELUID As String
    
    Private _SYNCDB As String
    
    Private _ORIGIN_DBID As System.Nullable(Of Short)
    
    Private _ROWID1 As System.Nullable(Of System.Guid)
    
    Private _SYNCACTION As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="", Storage:="_Column1", DbType:="VarChar(28)")>  _
    Public Property Column1() As String
        Get
            Return Me._Column1
        End Get
        Set
            If (String.Equals(Me._Column1, value) = false) Then
                Me._Column1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
    Public Property SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWID
        End Get
        Set
            If (Me._SYNCROWID.Equals(value) = false) Then
                Me._SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(25)")>  _
    Public Property TABLENAME() As String
        Get
            Return Me._TABLENAME
        End Get
        Set
            If (String.Equals(Me._TABLENAME, value) = false) Then
                Me._TABLENAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLELUID", DbType:="NVarChar(9)")>  _
    Public Property TABLELUID() As String
        Get
            Return Me._TABLELUID
        End Get
        Set
            If (String.Equals(Me._TABLELUID, value) = false) Then
                Me._TABLELUID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDB", DbType:="NVarChar(25)")>  _
    Public Property SYNCDB() As String
        Get
            Return Me._SYNCDB
        End Get
        Set
            If (String.Equals(Me._SYNCDB, value) = false) Then
                Me._SYNCDB = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ORIGIN_DBID", DbType:="SmallInt")>  _
    Public Property ORIGIN_DBID() As System.Nullable(Of Short)
        Get
            Return Me._ORIGIN_DBID
        End Get
        Set
            If (Me._ORIGIN_DBID.Equals(value) = false) Then
                Me._ORIGIN_DBID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWID1", DbType:="UniqueIdentifier")>  _
    Public Property ROWID1() As System.Nullable(Of System.Guid)
        Get
            Return Me._ROWID1
        End Get
        Set
            If (Me._ROWID1.Equals(value) = false) Then
                Me._ROWID1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCACTION", DbType:="NChar(1)")>  _
    Public Property SYNCACTION() As String
        Get
            Return Me._SYNCACTION
        End Get
        Set
            If (String.Equals(Me._SYNCACTION, value) = false) Then
                Me._SYNCACTION = value
            End If
        End Set
    End Property
End Class

Public Class PRC_SYNC_PROCESS_CHK4LUIDSResult
    
    Private _TABLENAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
    Public Property TABLENAME() As String
        Get
            Return Me._TABLENAME
        End Get
        Set
            If (String.Equals(Me._TABLENAME, value) = false) Then
                Me._TABLENAME = value
            End If
        End Set
    End Property
End Class

Public Class PRC_SYNC_PROCESS_COMPLETEResult
    
    Private _Column1 As String
    
    Private _CONTACTID As System.Nullable(Of System.Guid)
    
    Private _FULLNAME As String
    
    Private _COMPANYNAME As String
    
    Private _BUSINESS_PHONE As String
    
    Private _MANAGEUSERID As System.Nullable(Of System.Guid)
    
    Private _ISPRIVATE As System.Nullable(Of Boolean)
    
    Private _DELETEUSERID As System.Nullable(Of System.Guid)
    
    Private _DELETEDATE As System.Nullable(Of Date)
    
    Private _LASTNAME As String
    
    Private _FIRSTNAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="", Storage:="_Column1", DbType:="NVarChar(46)")>  _
    Public Property Column1() As String
        Get
            Return Me._Column1
        End Get
        Set
            If (String.Equals(Me._Column1, value) = false) Then
                Me._Column1 = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACTID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACTID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACTID
        End Get
        Set
            If (Me._CONTACTID.Equals(value) = false) Then
                Me._CONTACTID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FULLNAME", DbType:="NVarChar(256)")>  _
    Public Property FULLNAME() As String
        Get
            Return Me._FULLNAME
        End Get
        Set
            If (String.Equals(Me._FULLNAME, value) = false) Then
                Me._FULLNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANYNAME", DbType:="NVarChar(256)")>  _
    Public Property COMPANYNAME() As String
        Get
            Return Me._COMPANYNAME
        End Get
        Set
            If (String.Equals(Me._COMPANYNAME, value) = false) Then
                Me._COMPANYNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_BUSINESS_PHONE", DbType:="NVarChar(32)")>  _
    Public Property BUSINESS_PHONE() As String
        Get
            Return Me._BUSINESS_PHONE
        End Get
        Set
            If (String.Equals(Me._BUSINESS_PHONE, value) = false) Then
                Me._BUSINESS_PHONE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_MANAGEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property MANAGEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._MANAGEUSERID
        End Get
        Set
            If (Me._MANAGEUSERID.Equals(value) = false) Then
                Me._MANAGEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ISPRIVATE", DbType:="Bit")>  _
    Public Property ISPRIVATE() As System.Nullable(Of Boolean)
        Get
            Return Me._ISPRIVATE
        End Get
        Set
            If (Me._ISPRIVATE.Equals(value) = false) Then
                Me._ISPRIVATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DELETEUSERID", DbType:="UniqueIdentifier")>  _
    Public Property DELETEUSERID() As System.Nullable(Of System.Guid)
        Get
            Return Me._DELETEUSERID
        End Get
        Set
            If (Me._DELETEUSERID.Equals(value) = false) Then
                Me._DELETEUSERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DELETEDATE", DbType:="DateTime")>  _
    Public Property DELETEDATE() As System.Nullable(Of Date)
        Get
            Return Me._DELETEDATE
        End Get
        Set
            If (Me._DELETEDATE.Equals(value) = false) Then
                Me._DELETEDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LASTNAME", DbType:="NVarChar(128)")>  _
    Public Property LASTNAME() As String
        Get
            Return Me._LASTNAME
        End Get
        Set
            If (String.Equals(Me._LASTNAME, value) = false) Then
                Me._LASTNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FIRSTNAME", DbType:="NVarChar(64)")>  _
    Public Property FIRSTNAME() As String
        Get
            Return Me._FIRSTNAME
        End Get
        Set
            If (String.Equals(Me._FIRSTNAME, value) = false) Then
                Me._FIRSTNAME = value
            End If
        End Set
    End Property
End Class

Public Class PRC_SYNC_PROCESS_FILEResult
    
    Private _SYNCHDR_ORDINAL As System.Nullable(Of Integer)
    
    Private _SYNCHDR_COLUMNCNT As String
    
    Private _SYNCHDR_ACTION As String
    
    Private _SYNCHDR_STATUS As String
    
    Private _SYNCHDR_ACTIONDATE As System.Nullable(Of Date)
    
    Private _SYNCHDR_ORIGDBID As System.Nullable(Of Short)
    
    Private _SYNCROWID As System.Nullable(Of Integer)
    
    Private _FOLDERID As System.Nullable(Of Byte)
    
    Private _PATH As String
    
    Private _FILENAME As String
    
    Private _FILEHASH As String
    
    Private _FILEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCHDR_ORDINAL", DbType:="Int")>  _
    Public Property SYNCHDR_ORDINAL() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCHDR_ORDINAL
        End Get
        Set
            If (Me._SYNCHDR_ORDINAL.Equals(value) = false) Then
                Me._SYNCHDR_ORDINAL = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCHDR_COLUMNCNT", DbType:="VarChar(1)")>  _
    Public Property SYNCHDR_COLUMNCNT() As String
        Get
            Return Me._SYNCHDR_COLUMNCNT
        End Get
        Set
            If (String.Equals(Me._SYNCHDR_COLUMNCNT, value) = false) Then
                Me._SYNCHDR_COLUMNCNT = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCHDR_ACTION", DbType:="Char(2)")>  _
    Public Property SYNCHDR_ACTION() As String
        Get
            Return Me._SYNCHDR_ACTION
        End Get
        Set
            If (String.Equals(Me._SYNCHDR_ACTION, value) = false) Then
                Me._SYNCHDR_ACTION = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCHDR_STATUS", DbType:="VarChar(1)")>  _
    Public Property SYNCHDR_STATUS() As String
        Get
            Return Me._SYNCHDR_STATUS
        End Get
        Set
            If (String.Equals(Me._SYNCHDR_STATUS, value) = false) Then
                Me._SYNCHDR_STATUS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCHDR_ACTIONDATE", DbType:="DateTime")>  _
    Public Property SYNCHDR_ACTIONDATE() As System.Nullable(Of Date)
        Get
            Return Me._SYNCHDR_ACTIONDATE
        End Get
        Set
            If (Me._SYNCHDR_ACTIONDATE.Equals(value) = false) Then
                Me._SYNCHDR_ACTIONDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCHDR_ORIGDBID", DbType:="SmallInt")>  _
    Public Property SYNCHDR_ORIGDBID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCHDR_ORIGDBID
        End Get
        Set
            If (Me._SYNCHDR_ORIGDBID.Equals(value) = false) Then
                Me._SYNCHDR_ORIGDBID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCROWID", DbType:="Int")>  _
    Public Property SYNCROWID() As System.Nullable(Of Integer)
        Get
            Return Me._SYNCROWID
        End Get
        Set
            If (Me._SYNCROWID.Equals(value) = false) Then
                Me._SYNCROWID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FOLDERID", DbType:="TinyInt")>  _
    Public Property FOLDERID() As System.Nullable(Of Byte)
        Get
            Return Me._FOLDERID
        End Get
        Set
            If (Me._FOLDERID.Equals(value) = false) Then
                Me._FOLDERID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_PATH", DbType:="NVarChar(256)")>  _
    Public Property PATH() As String
        Get
            Return Me._PATH
        End Get
        Set
            If (String.Equals(Me._PATH, value) = false) Then
                Me._PATH = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILENAME", DbType:="NVarChar(512)")>  _
    Public Property FILENAME() As String
        Get
            Return Me._FILENAME
        End Get
        Set
            If (String.Equals(Me._FILENAME, value) = false) Then
                Me._FILENAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILEHASH", DbType:="Char(34)")>  _
    Public Property FILEHASH() As String
        Get
            Return Me._FILEHASH
        End Get
        Set
            If (String.Equals(Me._FILEHASH, value) = false) Then
                Me._FILEHASH = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_FILEID", DbType:="UniqueIdentifier")>  _
    Public Property FILEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._FILEID
        End Get
        Set
            If (Me._FILEID.Equals(value) = false) Then
                Me._FILEID = value
            End If
        End Set
    End Property
End Class

Public Class PRC_SYNC_PURGELOGSResult1
    
    Private _ROWTYPE As String
    
    Private _EARLIEST As System.Nullable(Of Date)
    
    Private _LATEST As System.Nullable(Of Date)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWTYPE", DbType:="VarChar(14)")>  _
    Public Property ROWTYPE() As String
        Get
            Return Me._ROWTYPE
        End Get
        Set
            If (String.Equals(Me._ROWTYPE, value) = false) Then
                Me._ROWTYPE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EARLIEST", DbType:="DateTime")>  _
    Public Property EARLIEST() As System.Nullable(Of Date)
        Get
            Return Me._EARLIEST
        End Get
        Set
            If (Me._EARLIEST.Equals(value) = false) Then
                Me._EARLIEST = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LATEST", DbType:="DateTime")>  _
    Public Property LATEST() As System.Nullable(Of Date)
        Get
            Return Me._LATEST
        End Get
        Set
            If (Me._LATEST.Equals(value) = false) Then
                Me._LATEST = value
            End If
        End Set
    End Property
End Class

Public Class PRC_SYNC_PURGELOGSResult2
    
    Private _ROWTYPE As String
    
    Private _TABLE_COLUMN As String
    
    Private _ROWCOUNT As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWTYPE", DbType:="VarChar(35)")>  _
    Public Property ROWTYPE() As String
        Get
            Return Me._ROWTYPE
        End Get
        Set
            If (String.Equals(Me._ROWTYPE, value) = false) Then
                Me._ROWTYPE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="TABLE.COLUMN", Storage:="_TABLE_COLUMN", DbType:="NVarChar(97)")>  _
    Public Property TABLE_COLUMN() As String
        Get
            Return Me._TABLE_COLUMN
        End Get
        Set
            If (String.Equals(Me._TABLE_COLUMN, value) = false) Then
                Me._TABLE_COLUMN = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ROWCOUNT", DbType:="Int")>  _
    Public Property ROWCOUNT() As System.Nullable(Of Integer)
        Get
            Return Me._ROWCOUNT
        End Get
        Set
            If (Me._ROWCOUNT.Equals(value) = false) Then
                Me._ROWCOUNT = value
            End If
        End Set
    End Property
End Class

Public Class PRC_SYNC_PURGELOGSResult3
    
    Private _SERVERNAME As String
    
    Private _DATABASENAME As String
    
    Private _EXPIREDAYS As System.Nullable(Of Short)
    
    Private _LAST_SUCCESSDATE As System.Nullable(Of Date)
    
    Private _DAYS_LEFT As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SERVERNAME", DbType:="NVarChar(64)")>  _
    Public Property SERVERNAME() As String
        Get
            Return Me._SERVERNAME
        End Get
        Set
            If (String.Equals(Me._SERVERNAME, value) = false) Then
                Me._SERVERNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASENAME", DbType:="NVarChar(196)")>  _
    Public Property DATABASENAME() As String
        Get
            Return Me._DATABASENAME
        End Get
        Set
            If (String.Equals(Me._DATABASENAME, value) = false) Then
                Me._DATABASENAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPIREDAYS", DbType:="SmallInt")>  _
    Public Property EXPIREDAYS() As System.Nullable(Of Short)
        Get
            Return Me._EXPIREDAYS
        End Get
        Set
            If (Me._EXPIREDAYS.Equals(value) = false) Then
                Me._EXPIREDAYS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_SUCCESSDATE", DbType:="DateTime")>  _
    Public Property LAST_SUCCESSDATE() As System.Nullable(Of Date)
        Get
            Return Me._LAST_SUCCESSDATE
        End Get
        Set
            If (Me._LAST_SUCCESSDATE.Equals(value) = false) Then
                Me._LAST_SUCCESSDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DAYS_LEFT", DbType:="Int")>  _
    Public Property DAYS_LEFT() As System.Nullable(Of Integer)
        Get
            Return Me._DAYS_LEFT
        End Get
        Set
            If (Me._DAYS_LEFT.Equals(value) = false) Then
                Me._DAYS_LEFT = value
            End If
        End Set
    End Property
End Class

Public Class PRC_SYNC_PURGELOGSResult4
    
    Private _SYNCDBMAPID As System.Nullable(Of Short)
    
    Private _STATUSNUM As System.Nullable(Of Byte)
    
    Private _LAST_SUCCESSDATE As System.Nullable(Of Date)
    
    Private _EXPIREDAYS As System.Nullable(Of Short)
    
    Private _TYPENUM As System.Nullable(Of Byte)
    
    Private _COMPUTED_EXPIREDATE As System.Nullable(Of Date)
    
    Private _DATABASENAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_SYNCDBMAPID", DbType:="SmallInt")>  _
    Public Property SYNCDBMAPID() As System.Nullable(Of Short)
        Get
            Return Me._SYNCDBMAPID
        End Get
        Set
            If (Me._SYNCDBMAPID.Equals(value) = false) Then
                Me._SYNCDBMAPID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_STATUSNUM", DbType:="TinyInt")>  _
    Public Property STATUSNUM() As System.Nullable(Of Byte)
        Get
            Return Me._STATUSNUM
        End Get
        Set
            If (Me._STATUSNUM.Equals(value) = false) Then
                Me._STATUSNUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_LAST_SUCCESSDATE", DbType:="DateTime")>  _
    Public Property LAST_SUCCESSDATE() As System.Nullable(Of Date)
        Get
            Return Me._LAST_SUCCESSDATE
        End Get
        Set
            If (Me._LAST_SUCCESSDATE.Equals(value) = false) Then
                Me._LAST_SUCCESSDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_EXPIREDAYS", DbType:="SmallInt")>  _
    Public Property EXPIREDAYS() As System.Nullable(Of Short)
        Get
            Return Me._EXPIREDAYS
        End Get
        Set
            If (Me._EXPIREDAYS.Equals(value) = false) Then
                Me._EXPIREDAYS = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt")>  _
    Public Property TYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._TYPENUM
        End Get
        Set
            If (Me._TYPENUM.Equals(value) = false) Then
                Me._TYPENUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPUTED_EXPIREDATE", DbType:="DateTime")>  _
    Public Property COMPUTED_EXPIREDATE() As System.Nullable(Of Date)
        Get
            Return Me._COMPUTED_EXPIREDATE
        End Get
        Set
            If (Me._COMPUTED_EXPIREDATE.Equals(value) = false) Then
                Me._COMPUTED_EXPIREDATE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DATABASENAME", DbType:="NVarChar(196)")>  _
    Public Property DATABASENAME() As String
        Get
            Return Me._DATABASENAME
        End Get
        Set
            If (String.Equals(Me._DATABASENAME, value) = false) Then
                Me._DATABASENAME = value
            End If
        End Set
    End Property
End Class

Public Class PRC_SYNC_PURGELOGSResult5
    
    Private _DELETINGSYNCROW_ADDROWS As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="DELETING SYNCROW_ADD ROWS", Storage:="_DELETINGSYNCROW_ADDROWS", DbType:="Int")>  _
    Public Property DELETINGSYNCROW_ADDROWS() As System.Nullable(Of Integer)
        Get
            Return Me._DELETINGSYNCROW_ADDROWS
        End Get
        Set
            If (Me._DELETINGSYNCROW_ADDROWS.Equals(value) = false) Then
                Me._DELETINGSYNCROW_ADDROWS = value
            End If
        End Set
    End Property
End Class

Public Class PRC_SYNC_PURGELOGSResult6
    
    Private _DELETINGSYNCROW_DELETEROWS As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="DELETING SYNCROW_DELETE ROWS", Storage:="_DELETINGSYNCROW_DELETEROWS", DbType:="Int")>  _
    Public Property DELETINGSYNCROW_DELETEROWS() As System.Nullable(Of Integer)
        Get
            Return Me._DELETINGSYNCROW_DELETEROWS
        End Get
        Set
            If (Me._DELETINGSYNCROW_DELETEROWS.Equals(value) = false) Then
                Me._DELETINGSYNCROW_DELETEROWS = value
            End If
        End Set
    End Property
End Class

Public Class PRC_SYNC_PURGELOGSResult7
    
    Private _DELETINGSYNCROW_UPDATECOLUMNROWS As System.Nullable(Of Integer)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="DELETING SYNCROW_UPDATECOLUMN ROWS", Storage:="_DELETINGSYNCROW_UPDATECOLUMNROWS", DbType:="Int")>  _
    Public Property DELETINGSYNCROW_UPDATECOLUMNROWS() As System.Nullable(Of Integer)
        Get
            Return Me._DELETINGSYNCROW_UPDATECOLUMNROWS
        End Get
        Set
            If (Me._DELETINGSYNCROW_UPDATECOLUMNROWS.Equals(value) = false) Then
                Me._DELETINGSYNCROW_UPDATECOLUMNROWS = value
            End If
        End Set
    End Property
End Class

Public Class PRC_UPD_LINKED_CONTACTFIELDSResult
    
    Private _COMPANY_TABLENAME As String
    
    Private _COMPANY_TYPENUM As System.Nullable(Of Byte)
    
    Private _COMPANY_REF_TABLE As String
    
    Private _COMPANY_TYPEID As System.Nullable(Of System.Guid)
    
    Private _CONTACT_TABLENAME As String
    
    Private _CONTACT_TYPENUM As System.Nullable(Of Byte)
    
    Private _CONTACT_REF_TABLE As String
    
    Private _CONTACT_TYPEID As System.Nullable(Of System.Guid)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_TABLENAME", DbType:="NVarChar(32)")>  _
    Public Property COMPANY_TABLENAME() As String
        Get
            Return Me._COMPANY_TABLENAME
        End Get
        Set
            If (String.Equals(Me._COMPANY_TABLENAME, value) = false) Then
                Me._COMPANY_TABLENAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_TYPENUM", DbType:="TinyInt")>  _
    Public Property COMPANY_TYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._COMPANY_TYPENUM
        End Get
        Set
            If (Me._COMPANY_TYPENUM.Equals(value) = false) Then
                Me._COMPANY_TYPENUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_REF_TABLE", DbType:="NVarChar(12)")>  _
    Public Property COMPANY_REF_TABLE() As String
        Get
            Return Me._COMPANY_REF_TABLE
        End Get
        Set
            If (String.Equals(Me._COMPANY_REF_TABLE, value) = false) Then
                Me._COMPANY_REF_TABLE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COMPANY_TYPEID", DbType:="UniqueIdentifier")>  _
    Public Property COMPANY_TYPEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COMPANY_TYPEID
        End Get
        Set
            If (Me._COMPANY_TYPEID.Equals(value) = false) Then
                Me._COMPANY_TYPEID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_TABLENAME", DbType:="NVarChar(32)")>  _
    Public Property CONTACT_TABLENAME() As String
        Get
            Return Me._CONTACT_TABLENAME
        End Get
        Set
            If (String.Equals(Me._CONTACT_TABLENAME, value) = false) Then
                Me._CONTACT_TABLENAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_TYPENUM", DbType:="TinyInt")>  _
    Public Property CONTACT_TYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._CONTACT_TYPENUM
        End Get
        Set
            If (Me._CONTACT_TYPENUM.Equals(value) = false) Then
                Me._CONTACT_TYPENUM = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_REF_TABLE", DbType:="NVarChar(12)")>  _
    Public Property CONTACT_REF_TABLE() As String
        Get
            Return Me._CONTACT_REF_TABLE
        End Get
        Set
            If (String.Equals(Me._CONTACT_REF_TABLE, value) = false) Then
                Me._CONTACT_REF_TABLE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_CONTACT_TYPEID", DbType:="UniqueIdentifier")>  _
    Public Property CONTACT_TYPEID() As System.Nullable(Of System.Guid)
        Get
            Return Me._CONTACT_TYPEID
        End Get
        Set
            If (Me._CONTACT_TYPEID.Equals(value) = false) Then
                Me._CONTACT_TYPEID = value
            End If
        End Set
    End Property
End Class

Public Class PRC_UPD_SYSCOLUMN_ACLResult
    
    Private _COLUMNID As System.Nullable(Of System.Guid)
    
    Private _TABLENAME As String
    
    Private _COLUMNNAME As String
    
    Private _ACCESSORID As System.Nullable(Of System.Guid)
    
    Private _NAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNID", DbType:="UniqueIdentifier")>  _
    Public Property COLUMNID() As System.Nullable(Of System.Guid)
        Get
            Return Me._COLUMNID
        End Get
        Set
            If (Me._COLUMNID.Equals(value) = false) Then
                Me._COLUMNID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
    Public Property TABLENAME() As String
        Get
            Return Me._TABLENAME
        End Get
        Set
            If (String.Equals(Me._TABLENAME, value) = false) Then
                Me._TABLENAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64)")>  _
    Public Property COLUMNNAME() As String
        Get
            Return Me._COLUMNNAME
        End Get
        Set
            If (String.Equals(Me._COLUMNNAME, value) = false) Then
                Me._COLUMNNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_ACCESSORID", DbType:="UniqueIdentifier")>  _
    Public Property ACCESSORID() As System.Nullable(Of System.Guid)
        Get
            Return Me._ACCESSORID
        End Get
        Set
            If (Me._ACCESSORID.Equals(value) = false) Then
                Me._ACCESSORID = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_NAME", DbType:="NVarChar(128)")>  _
    Public Property NAME() As String
        Get
            Return Me._NAME
        End Get
        Set
            If (String.Equals(Me._NAME, value) = false) Then
                Me._NAME = value
            End If
        End Set
    End Property
End Class

Public Class PRC_UPD_VIRTUALCOLUMN_LITEResult1
    
    Private _DEBUG As String
    
    Private _TABLENAME As String
    
    Private _COLUMNNAME As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_DEBUG", DbType:="VarChar(22)")>  _
    Public Property DEBUG() As String
        Get
            Return Me._DEBUG
        End Get
        Set
            If (String.Equals(Me._DEBUG, value) = false) Then
                Me._DEBUG = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
    Public Property TABLENAME() As String
        Get
            Return Me._TABLENAME
        End Get
        Set
            If (String.Equals(Me._TABLENAME, value) = false) Then
                Me._TABLENAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64)")>  _
    Public Property COLUMNNAME() As String
        Get
            Return Me._COLUMNNAME
        End Get
        Set
            If (String.Equals(Me._COLUMNNAME, value) = false) Then
                Me._COLUMNNAME = value
            End If
        End Set
    End Property
End Class

Public Class PRC_UPD_VIRTUALCOLUMN_LITEResult2
    
    Private _HOSTTABLE As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_HOSTTABLE", DbType:="NVarChar(32)")>  _
    Public Property HOSTTABLE() As String
        Get
            Return Me._HOSTTABLE
        End Get
        Set
            If (String.Equals(Me._HOSTTABLE, value) = false) Then
                Me._HOSTTABLE = value
            End If
        End Set
    End Property
End Class

Public Class PRC_UPD_VIRTUALCOLUMN_LITEResult3
    
    Private _CASE As String
    
    Private _TABLENAME As String
    
    Private _COLUMNNAME As String
    
    Private _TYPENUM As System.Nullable(Of Byte)
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="CASE", Storage:="_CASE", DbType:="VarChar(29)")>  _
    Public Property [CASE]() As String
        Get
            Return Me._CASE
        End Get
        Set
            If (String.Equals(Me._CASE, value) = false) Then
                Me._CASE = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TABLENAME", DbType:="NVarChar(32)")>  _
    Public Property TABLENAME() As String
        Get
            Return Me._TABLENAME
        End Get
        Set
            If (String.Equals(Me._TABLENAME, value) = false) Then
                Me._TABLENAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_COLUMNNAME", DbType:="NVarChar(64)")>  _
    Public Property COLUMNNAME() As String
        Get
            Return Me._COLUMNNAME
        End Get
        Set
            If (String.Equals(Me._COLUMNNAME, value) = false) Then
                Me._COLUMNNAME = value
            End If
        End Set
    End Property
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Storage:="_TYPENUM", DbType:="TinyInt")>  _
    Public Property TYPENUM() As System.Nullable(Of Byte)
        Get
            Return Me._TYPENUM
        End Get
        Set
            If (Me._TYPENUM.Equals(value) = false) Then
                Me._TYPENUM = value
            End If
        End Set
    End Property
End Class

Public Class PRC_UPD_VIRTUALCOLUMN_LOCALEResult
    
    Private _CLOCAL_FIELD_STRING As String
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="cLOCAL_FIELD_STRING", Storage:="_CLOCAL_FIELD_STRING", DbType:="NVarChar(64)")>  _
    Public Property CLOCAL_FIELD_STRING() As String
        Get
            Return Me._CLOCAL_FIELD_STRING
        End Get
        Set
            If (String.Equals(Me._CLOCAL_FIELD_STRING, value) = false) Then
                Me._CLOCAL_FIELD_STRING = value
            End If
        End Set
    End Property
End Class
