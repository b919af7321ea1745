Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


Public Class JALTAREX_SYNCROW_UPDATECOLUMNResult
	
	Private _SYNCROWUPDATECOLUMNACCESSORLUID As System.Nullable(Of Short)
	
	Private _SYNCROWUPDATECOLUMNACTIONDATE As System.Nullable(Of Date)
	
	Private _SYNCROWUPDATECOLUMNSAPPLYDATE As System.Nullable(Of Date)
	
	Private _SYNCROWUPDATECOLUMNCOLUMNLUID As System.Nullable(Of Short)
	
	Private _SYNCROWUPDATECOLUMNSCOLUMNVALUE As String
	
	Private _SYNCROWUPDATECOLUMNSORIGIN_SYNCDBID As System.Nullable(Of Short)
	
	Private _SYNCROWUPDATECOLUMNSYNCROWID As System.Nullable(Of Integer)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCROW UPDATECOLUMN ACCESSORLUID", Storage:="_SYNCROWUPDATECOLUMNACCESSORLUID", DbType:="SmallInt")>  _
	Public Property SYNCROWUPDATECOLUMNACCESSORLUID() As System.Nullable(Of Short)
		Get
			Return Me._SYNCROWUPDATECOLUMNACCESSORLUID
		End Get
		Set
			If (Me._SYNCROWUPDATECOLUMNACCESSORLUID.Equals(value) = false) Then
				Me._SYNCROWUPDATECOLUMNACCESSORLUID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCROW UPDATECOLUMN ACTIONDATE", Storage:="_SYNCROWUPDATECOLUMNACTIONDATE", DbType:="DateTime")>  _
	Public Property SYNCROWUPDATECOLUMNACTIONDATE() As System.Nullable(Of Date)
		Get
			Return Me._SYNCROWUPDATECOLUMNACTIONDATE
		End Get
		Set
			If (Me._SYNCROWUPDATECOLUMNACTIONDATE.Equals(value) = false) Then
				Me._SYNCROWUPDATECOLUMNACTIONDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCROW UPDATECOLUMNS APPLYDATE", Storage:="_SYNCROWUPDATECOLUMNSAPPLYDATE", DbType:="DateTime")>  _
	Public Property SYNCROWUPDATECOLUMNSAPPLYDATE() As System.Nullable(Of Date)
		Get
			Return Me._SYNCROWUPDATECOLUMNSAPPLYDATE
		End Get
		Set
			If (Me._SYNCROWUPDATECOLUMNSAPPLYDATE.Equals(value) = false) Then
				Me._SYNCROWUPDATECOLUMNSAPPLYDATE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCROW UPDATECOLUMN COLUMNLUID", Storage:="_SYNCROWUPDATECOLUMNCOLUMNLUID", DbType:="SmallInt")>  _
	Public Property SYNCROWUPDATECOLUMNCOLUMNLUID() As System.Nullable(Of Short)
		Get
			Return Me._SYNCROWUPDATECOLUMNCOLUMNLUID
		End Get
		Set
			If (Me._SYNCROWUPDATECOLUMNCOLUMNLUID.Equals(value) = false) Then
				Me._SYNCROWUPDATECOLUMNCOLUMNLUID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCROW UPDATECOLUMNS COLUMNVALUE", Storage:="_SYNCROWUPDATECOLUMNSCOLUMNVALUE", DbType:="NVarChar(500)")>  _
	Public Property SYNCROWUPDATECOLUMNSCOLUMNVALUE() As String
		Get
			Return Me._SYNCROWUPDATECOLUMNSCOLUMNVALUE
		End Get
		Set
			If (String.Equals(Me._SYNCROWUPDATECOLUMNSCOLUMNVALUE, value) = false) Then
				Me._SYNCROWUPDATECOLUMNSCOLUMNVALUE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCROW UPDATECOLUMNS ORIGIN_SYNCDBID", Storage:="_SYNCROWUPDATECOLUMNSORIGIN_SYNCDBID", DbType:="SmallInt")>  _
	Public Property SYNCROWUPDATECOLUMNSORIGIN_SYNCDBID() As System.Nullable(Of Short)
		Get
			Return Me._SYNCROWUPDATECOLUMNSORIGIN_SYNCDBID
		End Get
		Set
			If (Me._SYNCROWUPDATECOLUMNSORIGIN_SYNCDBID.Equals(value) = false) Then
				Me._SYNCROWUPDATECOLUMNSORIGIN_SYNCDBID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCROW UPDATECOLUMN SYNCROWID", Storage:="_SYNCROWUPDATECOLUMNSYNCROWID", DbType:="Int")>  _
	Public Property SYNCROWUPDATECOLUMNSYNCROWID() As System.Nullable(Of Integer)
		Get
			Return Me._SYNCROWUPDATECOLUMNSYNCROWID
		End Get
		Set
			If (Me._SYNCROWUPDATECOLUMNSYNCROWID.Equals(value) = false) Then
				Me._SYNCROWUPDATECOLUMNSYNCROWID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_SYNCSETResult
	
	Private _SYNCSETAllUsers As System.Nullable(Of Boolean)
	
	Private _SYNCSETCreateDate As System.Nullable(Of Date)
	
	Private _SYNCSETCREATEUSERID As System.Nullable(Of System.Guid)
	
	Private _SYNCSETDESCRIPTION As String
	
	Private _SYNCSETEditDate As System.Nullable(Of Date)
	
	Private _SYNCSETEDITUSERID As System.Nullable(Of System.Guid)
	
	Private _SYNCSETLastEditedBy As String
	
	Private _SYNCSETMANAGEUSERID As System.Nullable(Of System.Guid)
	
	Private _SYNCSETNAME As String
	
	Private _SYNCSETRecordCreator As String
	
	Private _SYNCSETRecordManager As String
	
	Private _SYNCSETSYNCSETID As System.Nullable(Of System.Guid)
	
	Private _SYNCSETTYPENUM As System.Nullable(Of Byte)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET All Users", Storage:="_SYNCSETAllUsers", DbType:="Bit")>  _
	Public Property SYNCSETAllUsers() As System.Nullable(Of Boolean)
		Get
			Return Me._SYNCSETAllUsers
		End Get
		Set
			If (Me._SYNCSETAllUsers.Equals(value) = false) Then
				Me._SYNCSETAllUsers = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET Create Date", Storage:="_SYNCSETCreateDate", DbType:="DateTime")>  _
	Public Property SYNCSETCreateDate() As System.Nullable(Of Date)
		Get
			Return Me._SYNCSETCreateDate
		End Get
		Set
			If (Me._SYNCSETCreateDate.Equals(value) = false) Then
				Me._SYNCSETCreateDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET CREATEUSERID", Storage:="_SYNCSETCREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETCREATEUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETCREATEUSERID
		End Get
		Set
			If (Me._SYNCSETCREATEUSERID.Equals(value) = false) Then
				Me._SYNCSETCREATEUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET DESCRIPTION", Storage:="_SYNCSETDESCRIPTION", DbType:="NVarChar(256)")>  _
	Public Property SYNCSETDESCRIPTION() As String
		Get
			Return Me._SYNCSETDESCRIPTION
		End Get
		Set
			If (String.Equals(Me._SYNCSETDESCRIPTION, value) = false) Then
				Me._SYNCSETDESCRIPTION = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET Edit Date", Storage:="_SYNCSETEditDate", DbType:="DateTime")>  _
	Public Property SYNCSETEditDate() As System.Nullable(Of Date)
		Get
			Return Me._SYNCSETEditDate
		End Get
		Set
			If (Me._SYNCSETEditDate.Equals(value) = false) Then
				Me._SYNCSETEditDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET EDITUSERID", Storage:="_SYNCSETEDITUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETEDITUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETEDITUSERID
		End Get
		Set
			If (Me._SYNCSETEDITUSERID.Equals(value) = false) Then
				Me._SYNCSETEDITUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET Last Edited By", Storage:="_SYNCSETLastEditedBy", DbType:="NVarChar(128)")>  _
	Public Property SYNCSETLastEditedBy() As String
		Get
			Return Me._SYNCSETLastEditedBy
		End Get
		Set
			If (String.Equals(Me._SYNCSETLastEditedBy, value) = false) Then
				Me._SYNCSETLastEditedBy = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET MANAGEUSERID", Storage:="_SYNCSETMANAGEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETMANAGEUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETMANAGEUSERID
		End Get
		Set
			If (Me._SYNCSETMANAGEUSERID.Equals(value) = false) Then
				Me._SYNCSETMANAGEUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET NAME", Storage:="_SYNCSETNAME", DbType:="NVarChar(312)")>  _
	Public Property SYNCSETNAME() As String
		Get
			Return Me._SYNCSETNAME
		End Get
		Set
			If (String.Equals(Me._SYNCSETNAME, value) = false) Then
				Me._SYNCSETNAME = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET Record Creator", Storage:="_SYNCSETRecordCreator", DbType:="NVarChar(128)")>  _
	Public Property SYNCSETRecordCreator() As String
		Get
			Return Me._SYNCSETRecordCreator
		End Get
		Set
			If (String.Equals(Me._SYNCSETRecordCreator, value) = false) Then
				Me._SYNCSETRecordCreator = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET Record Manager", Storage:="_SYNCSETRecordManager", DbType:="NVarChar(128)")>  _
	Public Property SYNCSETRecordManager() As String
		Get
			Return Me._SYNCSETRecordManager
		End Get
		Set
			If (String.Equals(Me._SYNCSETRecordManager, value) = false) Then
				Me._SYNCSETRecordManager = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET SYNCSETID", Storage:="_SYNCSETSYNCSETID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETSYNCSETID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETSYNCSETID
		End Get
		Set
			If (Me._SYNCSETSYNCSETID.Equals(value) = false) Then
				Me._SYNCSETSYNCSETID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET TYPENUM", Storage:="_SYNCSETTYPENUM", DbType:="TinyInt")>  _
	Public Property SYNCSETTYPENUM() As System.Nullable(Of Byte)
		Get
			Return Me._SYNCSETTYPENUM
		End Get
		Set
			If (Me._SYNCSETTYPENUM.Equals(value) = false) Then
				Me._SYNCSETTYPENUM = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_SYNCSET_ACCESSORResult
	
	Private _SYNCSETACCESSORACCESSORID As System.Nullable(Of System.Guid)
	
	Private _SYNCSETACCESSORCreateDate As System.Nullable(Of Date)
	
	Private _SYNCSETACCESSORCREATEUSERID As System.Nullable(Of System.Guid)
	
	Private _SYNCSETACCESSORRecordCreator As String
	
	Private _SYNCSETACCESSORSYNCSETID As System.Nullable(Of System.Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET ACCESSOR ACCESSORID", Storage:="_SYNCSETACCESSORACCESSORID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETACCESSORACCESSORID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETACCESSORACCESSORID
		End Get
		Set
			If (Me._SYNCSETACCESSORACCESSORID.Equals(value) = false) Then
				Me._SYNCSETACCESSORACCESSORID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET ACCESSOR Create Date", Storage:="_SYNCSETACCESSORCreateDate", DbType:="DateTime")>  _
	Public Property SYNCSETACCESSORCreateDate() As System.Nullable(Of Date)
		Get
			Return Me._SYNCSETACCESSORCreateDate
		End Get
		Set
			If (Me._SYNCSETACCESSORCreateDate.Equals(value) = false) Then
				Me._SYNCSETACCESSORCreateDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET ACCESSOR CREATEUSERID", Storage:="_SYNCSETACCESSORCREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETACCESSORCREATEUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETACCESSORCREATEUSERID
		End Get
		Set
			If (Me._SYNCSETACCESSORCREATEUSERID.Equals(value) = false) Then
				Me._SYNCSETACCESSORCREATEUSERID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET ACCESSOR Record Creator", Storage:="_SYNCSETACCESSORRecordCreator", DbType:="NVarChar(128)")>  _
	Public Property SYNCSETACCESSORRecordCreator() As String
		Get
			Return Me._SYNCSETACCESSORRecordCreator
		End Get
		Set
			If (String.Equals(Me._SYNCSETACCESSORRecordCreator, value) = false) Then
				Me._SYNCSETACCESSORRecordCreator = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSET ACCESSOR SYNCSETID", Storage:="_SYNCSETACCESSORSYNCSETID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETACCESSORSYNCSETID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETACCESSORSYNCSETID
		End Get
		Set
			If (Me._SYNCSETACCESSORSYNCSETID.Equals(value) = false) Then
				Me._SYNCSETACCESSORSYNCSETID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_SYNCSETQUERYResult
	
	Private _SYNCSETQUERYSYNCSETQUERYID As System.Nullable(Of System.Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSETQUERY SYNCSETQUERYID", Storage:="_SYNCSETQUERYSYNCSETQUERYID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSETQUERYSYNCSETQUERYID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSETQUERYSYNCSETQUERYID
		End Get
		Set
			If (Me._SYNCSETQUERYSYNCSETQUERYID.Equals(value) = false) Then
				Me._SYNCSETQUERYSYNCSETQUERYID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_SYNCSETTYPEResult
	
	Private _SYNCSETTYPETYPENUM As System.Nullable(Of Byte)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSETTYPE TYPENUM", Storage:="_SYNCSETTYPETYPENUM", DbType:="TinyInt")>  _
	Public Property SYNCSETTYPETYPENUM() As System.Nullable(Of Byte)
		Get
			Return Me._SYNCSETTYPETYPENUM
		End Get
		Set
			If (Me._SYNCSETTYPETYPENUM.Equals(value) = false) Then
				Me._SYNCSETTYPETYPENUM = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_SYNCSUBSCRIPTIONResult
	
	Private _SYNCSUBSCRIPTIONCONTACTID As System.Nullable(Of System.Guid)
	
	Private _SYNCSUBSCRIPTIONSUBDBGUID As System.Nullable(Of System.Guid)
	
	Private _SYNCSUBSCRIPTIONSubscribeDate As System.Nullable(Of Date)
	
	Private _SYNCSUBSCRIPTIONSubscribedBy As System.Nullable(Of System.Guid)
	
	Private _SYNCSUBSCRIPTIONSUBSOURCE As System.Nullable(Of Byte)
	
	Private _SYNCSUBSCRIPTIONSUBSTATUS As System.Nullable(Of Byte)
	
	Private _SYNCSUBSCRIPTIONSYNCSETID As System.Nullable(Of System.Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION CONTACTID", Storage:="_SYNCSUBSCRIPTIONCONTACTID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSUBSCRIPTIONCONTACTID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSUBSCRIPTIONCONTACTID
		End Get
		Set
			If (Me._SYNCSUBSCRIPTIONCONTACTID.Equals(value) = false) Then
				Me._SYNCSUBSCRIPTIONCONTACTID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION SUBDBGUID", Storage:="_SYNCSUBSCRIPTIONSUBDBGUID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSUBSCRIPTIONSUBDBGUID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSUBSCRIPTIONSUBDBGUID
		End Get
		Set
			If (Me._SYNCSUBSCRIPTIONSUBDBGUID.Equals(value) = false) Then
				Me._SYNCSUBSCRIPTIONSUBDBGUID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION Subscribe Date", Storage:="_SYNCSUBSCRIPTIONSubscribeDate", DbType:="DateTime")>  _
	Public Property SYNCSUBSCRIPTIONSubscribeDate() As System.Nullable(Of Date)
		Get
			Return Me._SYNCSUBSCRIPTIONSubscribeDate
		End Get
		Set
			If (Me._SYNCSUBSCRIPTIONSubscribeDate.Equals(value) = false) Then
				Me._SYNCSUBSCRIPTIONSubscribeDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION Subscribed By", Storage:="_SYNCSUBSCRIPTIONSubscribedBy", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSUBSCRIPTIONSubscribedBy() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSUBSCRIPTIONSubscribedBy
		End Get
		Set
			If (Me._SYNCSUBSCRIPTIONSubscribedBy.Equals(value) = false) Then
				Me._SYNCSUBSCRIPTIONSubscribedBy = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION SUBSOURCE", Storage:="_SYNCSUBSCRIPTIONSUBSOURCE", DbType:="TinyInt")>  _
	Public Property SYNCSUBSCRIPTIONSUBSOURCE() As System.Nullable(Of Byte)
		Get
			Return Me._SYNCSUBSCRIPTIONSUBSOURCE
		End Get
		Set
			If (Me._SYNCSUBSCRIPTIONSUBSOURCE.Equals(value) = false) Then
				Me._SYNCSUBSCRIPTIONSUBSOURCE = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION SUBSTATUS", Storage:="_SYNCSUBSCRIPTIONSUBSTATUS", DbType:="TinyInt")>  _
	Public Property SYNCSUBSCRIPTIONSUBSTATUS() As System.Nullable(Of Byte)
		Get
			Return Me._SYNCSUBSCRIPTIONSUBSTATUS
		End Get
		Set
			If (Me._SYNCSUBSCRIPTIONSUBSTATUS.Equals(value) = false) Then
				Me._SYNCSUBSCRIPTIONSUBSTATUS = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCSUBSCRIPTION SYNCSETID", Storage:="_SYNCSUBSCRIPTIONSYNCSETID", DbType:="UniqueIdentifier")>  _
	Public Property SYNCSUBSCRIPTIONSYNCSETID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYNCSUBSCRIPTIONSYNCSETID
		End Get
		Set
			If (Me._SYNCSUBSCRIPTIONSYNCSETID.Equals(value) = false) Then
				Me._SYNCSUBSCRIPTIONSYNCSETID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_SYNCTABLEResult
	
	Private _SYNCTABLETABLELUID As System.Nullable(Of Short)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYNCTABLE TABLELUID", Storage:="_SYNCTABLETABLELUID", DbType:="SmallInt")>  _
	Public Property SYNCTABLETABLELUID() As System.Nullable(Of Short)
		Get
			Return Me._SYNCTABLETABLELUID
		End Get
		Set
			If (Me._SYNCTABLETABLELUID.Equals(value) = false) Then
				Me._SYNCTABLETABLELUID = value
			End If
		End Set
	End Property
End Class

Public Class JALTAREX_SYSCALCCOLUMNResult
	
	Private _SYSCALCCOLUMNBASECOLUMNID As System.Nullable(Of System.Guid)
	
	Private _SYSCALCCOLUMNCALCCOLUMNID As System.Nullable(Of System.Guid)
	
	Private _SYSCALCCOLUMNCreateDate As System.Nullable(Of Date)
	
	Private _SYSCALCCOLUMNCREATEUSERID As System.Nullable(Of System.Guid)
	
	Public Sub New()
		MyBase.New
	End Sub
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCALCCOLUMN BASECOLUMNID", Storage:="_SYSCALCCOLUMNBASECOLUMNID", DbType:="UniqueIdentifier")>  _
	Public Property SYSCALCCOLUMNBASECOLUMNID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYSCALCCOLUMNBASECOLUMNID
		End Get
		Set
			If (Me._SYSCALCCOLUMNBASECOLUMNID.Equals(value) = false) Then
				Me._SYSCALCCOLUMNBASECOLUMNID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCALCCOLUMN CALCCOLUMNID", Storage:="_SYSCALCCOLUMNCALCCOLUMNID", DbType:="UniqueIdentifier")>  _
	Public Property SYSCALCCOLUMNCALCCOLUMNID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYSCALCCOLUMNCALCCOLUMNID
		End Get
		Set
			If (Me._SYSCALCCOLUMNCALCCOLUMNID.Equals(value) = false) Then
				Me._SYSCALCCOLUMNCALCCOLUMNID = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCALCCOLUMN Create Date", Storage:="_SYSCALCCOLUMNCreateDate", DbType:="DateTime")>  _
	Public Property SYSCALCCOLUMNCreateDate() As System.Nullable(Of Date)
		Get
			Return Me._SYSCALCCOLUMNCreateDate
		End Get
		Set
			If (Me._SYSCALCCOLUMNCreateDate.Equals(value) = false) Then
				Me._SYSCALCCOLUMNCreateDate = value
			End If
		End Set
	End Property
	
	<Global.System.Data.Linq.Mapping.ColumnAttribute(Name:="SYSCALCCOLUMN CREATEUSERID", Storage:="_SYSCALCCOLUMNCREATEUSERID", DbType:="UniqueIdentifier")>  _
	Public Property SYSCALCCOLUMNCREATEUSERID() As System.Nullable(Of System.Guid)
		Get
			Return Me._SYSCALCCOLUMNCREATEUSERID
		End Get
		Set
			If (Me._SYSCALCCOLUMNCREATEUSERID.Equals(value) = false) Then
				Me._SYSCALCCOLUMNCREATEUSERID = value
			End If
		End Set
	End Property
End Class
