Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Data.Linq
Imports System.Data.Linq.Mapping
Imports System.Linq.Expressions


<Global.System.Data.Linq.Mapping.ProviderAttribute(GetType(Global.System.Data.Linq.SqlClient.Sql2008Provider))> _
Partial Public Class ACT2012Demo
	Inherits System.Data.Linq.DataContext
	
	Private Shared mappingSource As MappingSource = New AttributeMappingSource()
	
	Public Sub New(ByVal connection As String)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As String, ByVal mappingSource As MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public Sub New(ByVal connection As System.Data.IDbConnection, ByVal mappingSource As MappingSource)
		MyBase.New(connection, mappingSource)
	End Sub
	
	Public ReadOnly Property [ACCESSOR]() As System.Data.Linq.Table(Of [ACCESSOR])
		Get
			Return Me.GetTable(Of [ACCESSOR])
		End Get
	End Property
	
	Public ReadOnly Property [ACT_COLUMNS]() As System.Data.Linq.Table(Of [ACT_COLUMNS])
		Get
			Return Me.GetTable(Of [ACT_COLUMNS])
		End Get
	End Property
	
	Public ReadOnly Property [ACT_DATABASE_CONFIG]() As System.Data.Linq.Table(Of [ACT_DATABASE_CONFIG])
		Get
			Return Me.GetTable(Of [ACT_DATABASE_CONFIG])
		End Get
	End Property
	
	Public ReadOnly Property [ACT_FOREIGN_KEYS]() As System.Data.Linq.Table(Of [ACT_FOREIGN_KEYS])
		Get
			Return Me.GetTable(Of [ACT_FOREIGN_KEYS])
		End Get
	End Property
	
	Public ReadOnly Property [ACT_LOCALSTRING]() As System.Data.Linq.Table(Of [ACT_LOCALSTRING])
		Get
			Return Me.GetTable(Of [ACT_LOCALSTRING])
		End Get
	End Property
	
	Public ReadOnly Property [ACT_PRIMARY_KEYS]() As System.Data.Linq.Table(Of [ACT_PRIMARY_KEYS])
		Get
			Return Me.GetTable(Of [ACT_PRIMARY_KEYS])
		End Get
	End Property
	
	Public ReadOnly Property [ACT_TABLES]() As System.Data.Linq.Table(Of [ACT_TABLES])
		Get
			Return Me.GetTable(Of [ACT_TABLES])
		End Get
	End Property
	
	Public ReadOnly Property [ACTIVITY]() As System.Data.Linq.Table(Of [ACTIVITY])
		Get
			Return Me.GetTable(Of [ACTIVITY])
		End Get
	End Property
	
	Public ReadOnly Property [ACTIVITY_TYPE]() As System.Data.Linq.Table(Of [ACTIVITY_TYPE])
		Get
			Return Me.GetTable(Of [ACTIVITY_TYPE])
		End Get
	End Property
	
	Public ReadOnly Property [COMPANY]() As System.Data.Linq.Table(Of [COMPANY])
		Get
			Return Me.GetTable(Of [COMPANY])
		End Get
	End Property
	
	Public ReadOnly Property [COMPANY_ACTIVITY]() As System.Data.Linq.Table(Of [COMPANY_ACTIVITY])
		Get
			Return Me.GetTable(Of [COMPANY_ACTIVITY])
		End Get
	End Property
	
	Public ReadOnly Property [COMPANY_CONTACT]() As System.Data.Linq.Table(Of [COMPANY_CONTACT])
		Get
			Return Me.GetTable(Of [COMPANY_CONTACT])
		End Get
	End Property
	
	Public ReadOnly Property [COMPANY_HISTORY]() As System.Data.Linq.Table(Of [COMPANY_HISTORY])
		Get
			Return Me.GetTable(Of [COMPANY_HISTORY])
		End Get
	End Property
	
	Public ReadOnly Property [COMPANY_NOTE]() As System.Data.Linq.Table(Of [COMPANY_NOTE])
		Get
			Return Me.GetTable(Of [COMPANY_NOTE])
		End Get
	End Property
	
	Public ReadOnly Property [COMPANY_OPPORTUNITY]() As System.Data.Linq.Table(Of [COMPANY_OPPORTUNITY])
		Get
			Return Me.GetTable(Of [COMPANY_OPPORTUNITY])
		End Get
	End Property
	
	Public ReadOnly Property [CONTACT]() As System.Data.Linq.Table(Of [CONTACT])
		Get
			Return Me.GetTable(Of [CONTACT])
		End Get
	End Property
	
	Public ReadOnly Property [CONTACT_ACTIVITY]() As System.Data.Linq.Table(Of [CONTACT_ACTIVITY])
		Get
			Return Me.GetTable(Of [CONTACT_ACTIVITY])
		End Get
	End Property
	
	Public ReadOnly Property [CONTACT_CONTACT]() As System.Data.Linq.Table(Of [CONTACT_CONTACT])
		Get
			Return Me.GetTable(Of [CONTACT_CONTACT])
		End Get
	End Property
	
	Public ReadOnly Property [CONTACT_HISTORY]() As System.Data.Linq.Table(Of [CONTACT_HISTORY])
		Get
			Return Me.GetTable(Of [CONTACT_HISTORY])
		End Get
	End Property
	
	Public ReadOnly Property [CONTACT_NOTE]() As System.Data.Linq.Table(Of [CONTACT_NOTE])
		Get
			Return Me.GetTable(Of [CONTACT_NOTE])
		End Get
	End Property
	
	Public ReadOnly Property [CONTACT_OPPORTUNITY]() As System.Data.Linq.Table(Of [CONTACT_OPPORTUNITY])
		Get
			Return Me.GetTable(Of [CONTACT_OPPORTUNITY])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_ACTIVITY]() As System.Data.Linq.Table(Of [CTL_ABL_ACTIVITY])
		Get
			Return Me.GetTable(Of [CTL_ABL_ACTIVITY])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_CONNECTOR]() As System.Data.Linq.Table(Of [CTL_ABL_CONNECTOR])
		Get
			Return Me.GetTable(Of [CTL_ABL_CONNECTOR])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_CONNECTOR_ACCESSORCONFIG]() As System.Data.Linq.Table(Of [CTL_ABL_CONNECTOR_ACCESSORCONFIG])
		Get
			Return Me.GetTable(Of [CTL_ABL_CONNECTOR_ACCESSORCONFIG])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_CONNECTOR_ENTITY]() As System.Data.Linq.Table(Of [CTL_ABL_CONNECTOR_ENTITY])
		Get
			Return Me.GetTable(Of [CTL_ABL_CONNECTOR_ENTITY])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_CONNECTOR_ENTITYSCHEMA]() As System.Data.Linq.Table(Of [CTL_ABL_CONNECTOR_ENTITYSCHEMA])
		Get
			Return Me.GetTable(Of [CTL_ABL_CONNECTOR_ENTITYSCHEMA])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_CONNECTORTYPE]() As System.Data.Linq.Table(Of [CTL_ABL_CONNECTORTYPE])
		Get
			Return Me.GetTable(Of [CTL_ABL_CONNECTORTYPE])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_DEPENDENT]() As System.Data.Linq.Table(Of [CTL_ABL_DEPENDENT])
		Get
			Return Me.GetTable(Of [CTL_ABL_DEPENDENT])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_FIELD]() As System.Data.Linq.Table(Of [CTL_ABL_FIELD])
		Get
			Return Me.GetTable(Of [CTL_ABL_FIELD])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_LINK]() As System.Data.Linq.Table(Of [CTL_ABL_LINK])
		Get
			Return Me.GetTable(Of [CTL_ABL_LINK])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_LINK_DEPENDENT]() As System.Data.Linq.Table(Of [CTL_ABL_LINK_DEPENDENT])
		Get
			Return Me.GetTable(Of [CTL_ABL_LINK_DEPENDENT])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_LINKREMAP]() As System.Data.Linq.Table(Of [CTL_ABL_LINKREMAP])
		Get
			Return Me.GetTable(Of [CTL_ABL_LINKREMAP])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_MASTERQUEUE_INPUT]() As System.Data.Linq.Table(Of [CTL_ABL_MASTERQUEUE_INPUT])
		Get
			Return Me.GetTable(Of [CTL_ABL_MASTERQUEUE_INPUT])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_MASTERQUEUE_OUTPUT]() As System.Data.Linq.Table(Of [CTL_ABL_MASTERQUEUE_OUTPUT])
		Get
			Return Me.GetTable(Of [CTL_ABL_MASTERQUEUE_OUTPUT])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_MASTERQUEUE_PREFILTER]() As System.Data.Linq.Table(Of [CTL_ABL_MASTERQUEUE_PREFILTER])
		Get
			Return Me.GetTable(Of [CTL_ABL_MASTERQUEUE_PREFILTER])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ABL_SCHEDULEDFOR]() As System.Data.Linq.Table(Of [CTL_ABL_SCHEDULEDFOR])
		Get
			Return Me.GetTable(Of [CTL_ABL_SCHEDULEDFOR])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_ACTIVITY_ABL_ACTIVITY]() As System.Data.Linq.Table(Of [CTL_ACTIVITY_ABL_ACTIVITY])
		Get
			Return Me.GetTable(Of [CTL_ACTIVITY_ABL_ACTIVITY])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_CALENDARDATE_DIM]() As System.Data.Linq.Table(Of [CTL_BI_CALENDARDATE_DIM])
		Get
			Return Me.GetTable(Of [CTL_BI_CALENDARDATE_DIM])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_COMPANY_DIM]() As System.Data.Linq.Table(Of [CTL_BI_COMPANY_DIM])
		Get
			Return Me.GetTable(Of [CTL_BI_COMPANY_DIM])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_CONTACT_DIM]() As System.Data.Linq.Table(Of [CTL_BI_CONTACT_DIM])
		Get
			Return Me.GetTable(Of [CTL_BI_CONTACT_DIM])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_GEOGRAPHY_DIM]() As System.Data.Linq.Table(Of [CTL_BI_GEOGRAPHY_DIM])
		Get
			Return Me.GetTable(Of [CTL_BI_GEOGRAPHY_DIM])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_GROUP_DIM]() As System.Data.Linq.Table(Of [CTL_BI_GROUP_DIM])
		Get
			Return Me.GetTable(Of [CTL_BI_GROUP_DIM])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_HISTORY_FACT]() As System.Data.Linq.Table(Of [CTL_BI_HISTORY_FACT])
		Get
			Return Me.GetTable(Of [CTL_BI_HISTORY_FACT])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_HISTORYTYPE_DIM]() As System.Data.Linq.Table(Of [CTL_BI_HISTORYTYPE_DIM])
		Get
			Return Me.GetTable(Of [CTL_BI_HISTORYTYPE_DIM])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_INDUSTRY_DIM]() As System.Data.Linq.Table(Of [CTL_BI_INDUSTRY_DIM])
		Get
			Return Me.GetTable(Of [CTL_BI_INDUSTRY_DIM])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_OPPORTUNITY_DIM]() As System.Data.Linq.Table(Of [CTL_BI_OPPORTUNITY_DIM])
		Get
			Return Me.GetTable(Of [CTL_BI_OPPORTUNITY_DIM])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_OPPORTUNITY_FACT]() As System.Data.Linq.Table(Of [CTL_BI_OPPORTUNITY_FACT])
		Get
			Return Me.GetTable(Of [CTL_BI_OPPORTUNITY_FACT])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_OPPORTUNITYSTATUS_DIM]() As System.Data.Linq.Table(Of [CTL_BI_OPPORTUNITYSTATUS_DIM])
		Get
			Return Me.GetTable(Of [CTL_BI_OPPORTUNITYSTATUS_DIM])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_BI_USER_DIM]() As System.Data.Linq.Table(Of [CTL_BI_USER_DIM])
		Get
			Return Me.GetTable(Of [CTL_BI_USER_DIM])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_DBCONFIG]() As System.Data.Linq.Table(Of [CTL_DBCONFIG])
		Get
			Return Me.GetTable(Of [CTL_DBCONFIG])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_EVENTLOG]() As System.Data.Linq.Table(Of [CTL_EVENTLOG])
		Get
			Return Me.GetTable(Of [CTL_EVENTLOG])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_EVENTLOGDETAIL]() As System.Data.Linq.Table(Of [CTL_EVENTLOGDETAIL])
		Get
			Return Me.GetTable(Of [CTL_EVENTLOGDETAIL])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_LOCALSTRING]() As System.Data.Linq.Table(Of [CTL_LOCALSTRING])
		Get
			Return Me.GetTable(Of [CTL_LOCALSTRING])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_OLEDBFUNCTION]() As System.Data.Linq.Table(Of [CTL_OLEDBFUNCTION])
		Get
			Return Me.GetTable(Of [CTL_OLEDBFUNCTION])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_OLEDBFUNCTION_SYSCOLUMN]() As System.Data.Linq.Table(Of [CTL_OLEDBFUNCTION_SYSCOLUMN])
		Get
			Return Me.GetTable(Of [CTL_OLEDBFUNCTION_SYSCOLUMN])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_OLEDBVIEW]() As System.Data.Linq.Table(Of [CTL_OLEDBVIEW])
		Get
			Return Me.GetTable(Of [CTL_OLEDBVIEW])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_OLEDBVIEW_DERIVEDCOLUMN]() As System.Data.Linq.Table(Of [CTL_OLEDBVIEW_DERIVEDCOLUMN])
		Get
			Return Me.GetTable(Of [CTL_OLEDBVIEW_DERIVEDCOLUMN])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_OLEDBVIEW_JOINDATA]() As System.Data.Linq.Table(Of [CTL_OLEDBVIEW_JOINDATA])
		Get
			Return Me.GetTable(Of [CTL_OLEDBVIEW_JOINDATA])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_OLEDBVIEW_KEYINDEX]() As System.Data.Linq.Table(Of [CTL_OLEDBVIEW_KEYINDEX])
		Get
			Return Me.GetTable(Of [CTL_OLEDBVIEW_KEYINDEX])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN]() As System.Data.Linq.Table(Of [CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN])
		Get
			Return Me.GetTable(Of [CTL_OLEDBVIEW_KEYINDEX_SYSCOLUMN])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_OLEDBVIEW_OLEDBFUNCTION]() As System.Data.Linq.Table(Of [CTL_OLEDBVIEW_OLEDBFUNCTION])
		Get
			Return Me.GetTable(Of [CTL_OLEDBVIEW_OLEDBFUNCTION])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_OLEDBVIEW_PROVIDERVIEW]() As System.Data.Linq.Table(Of [CTL_OLEDBVIEW_PROVIDERVIEW])
		Get
			Return Me.GetTable(Of [CTL_OLEDBVIEW_PROVIDERVIEW])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_PROVIDERVIEW]() As System.Data.Linq.Table(Of [CTL_PROVIDERVIEW])
		Get
			Return Me.GetTable(Of [CTL_PROVIDERVIEW])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SQLTRACE]() As System.Data.Linq.Table(Of [CTL_SQLTRACE])
		Get
			Return Me.GetTable(Of [CTL_SQLTRACE])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNC_DEVICETABLE]() As System.Data.Linq.Table(Of [CTL_SYNC_DEVICETABLE])
		Get
			Return Me.GetTable(Of [CTL_SYNC_DEVICETABLE])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNC_INITIALIZE_ROWDATA]() As System.Data.Linq.Table(Of [CTL_SYNC_INITIALIZE_ROWDATA])
		Get
			Return Me.GetTable(Of [CTL_SYNC_INITIALIZE_ROWDATA])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNC_INITIALIZE_ROWSCHEMA]() As System.Data.Linq.Table(Of [CTL_SYNC_INITIALIZE_ROWSCHEMA])
		Get
			Return Me.GetTable(Of [CTL_SYNC_INITIALIZE_ROWSCHEMA])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCACCESSOR]() As System.Data.Linq.Table(Of [CTL_SYNCACCESSOR])
		Get
			Return Me.GetTable(Of [CTL_SYNCACCESSOR])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCCOLUMN]() As System.Data.Linq.Table(Of [CTL_SYNCCOLUMN])
		Get
			Return Me.GetTable(Of [CTL_SYNCCOLUMN])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDB]() As System.Data.Linq.Table(Of [CTL_SYNCDB])
		Get
			Return Me.GetTable(Of [CTL_SYNCDB])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDBMAP]() As System.Data.Linq.Table(Of [CTL_SYNCDBMAP])
		Get
			Return Me.GetTable(Of [CTL_SYNCDBMAP])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDBMAP_ROWCOMPLETED]() As System.Data.Linq.Table(Of [CTL_SYNCDBMAP_ROWCOMPLETED])
		Get
			Return Me.GetTable(Of [CTL_SYNCDBMAP_ROWCOMPLETED])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDBMAP_ROWDATA]() As System.Data.Linq.Table(Of [CTL_SYNCDBMAP_ROWDATA])
		Get
			Return Me.GetTable(Of [CTL_SYNCDBMAP_ROWDATA])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDBMAP_ROWEXCEPTION]() As System.Data.Linq.Table(Of [CTL_SYNCDBMAP_ROWEXCEPTION])
		Get
			Return Me.GetTable(Of [CTL_SYNCDBMAP_ROWEXCEPTION])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDBMAP_ROWFILE]() As System.Data.Linq.Table(Of [CTL_SYNCDBMAP_ROWFILE])
		Get
			Return Me.GetTable(Of [CTL_SYNCDBMAP_ROWFILE])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDBMAP_ROWSCHEMA]() As System.Data.Linq.Table(Of [CTL_SYNCDBMAP_ROWSCHEMA])
		Get
			Return Me.GetTable(Of [CTL_SYNCDBMAP_ROWSCHEMA])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDBMAP_SESSION]() As System.Data.Linq.Table(Of [CTL_SYNCDBMAP_SESSION])
		Get
			Return Me.GetTable(Of [CTL_SYNCDBMAP_SESSION])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDBMAP_SESSIONROW]() As System.Data.Linq.Table(Of [CTL_SYNCDBMAP_SESSIONROW])
		Get
			Return Me.GetTable(Of [CTL_SYNCDBMAP_SESSIONROW])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDBMAPINFO]() As System.Data.Linq.Table(Of [CTL_SYNCDBMAPINFO])
		Get
			Return Me.GetTable(Of [CTL_SYNCDBMAPINFO])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCDBMAPINFO_HISTORY]() As System.Data.Linq.Table(Of [CTL_SYNCDBMAPINFO_HISTORY])
		Get
			Return Me.GetTable(Of [CTL_SYNCDBMAPINFO_HISTORY])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCROW_ADD]() As System.Data.Linq.Table(Of [CTL_SYNCROW_ADD])
		Get
			Return Me.GetTable(Of [CTL_SYNCROW_ADD])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCROW_DELETE]() As System.Data.Linq.Table(Of [CTL_SYNCROW_DELETE])
		Get
			Return Me.GetTable(Of [CTL_SYNCROW_DELETE])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCROW_EXCEPTION]() As System.Data.Linq.Table(Of [CTL_SYNCROW_EXCEPTION])
		Get
			Return Me.GetTable(Of [CTL_SYNCROW_EXCEPTION])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCROW_FILE]() As System.Data.Linq.Table(Of [CTL_SYNCROW_FILE])
		Get
			Return Me.GetTable(Of [CTL_SYNCROW_FILE])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCROW_UPDATE]() As System.Data.Linq.Table(Of [CTL_SYNCROW_UPDATE])
		Get
			Return Me.GetTable(Of [CTL_SYNCROW_UPDATE])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCROW_UPDATECOLUMN]() As System.Data.Linq.Table(Of [CTL_SYNCROW_UPDATECOLUMN])
		Get
			Return Me.GetTable(Of [CTL_SYNCROW_UPDATECOLUMN])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCSETTYPE]() As System.Data.Linq.Table(Of [CTL_SYNCSETTYPE])
		Get
			Return Me.GetTable(Of [CTL_SYNCSETTYPE])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYNCTABLE]() As System.Data.Linq.Table(Of [CTL_SYNCTABLE])
		Get
			Return Me.GetTable(Of [CTL_SYNCTABLE])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_SYSTABLEORDER]() As System.Data.Linq.Table(Of [CTL_SYSTABLEORDER])
		Get
			Return Me.GetTable(Of [CTL_SYSTABLEORDER])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_USER_COLUMNACCESS]() As System.Data.Linq.Table(Of [CTL_USER_COLUMNACCESS])
		Get
			Return Me.GetTable(Of [CTL_USER_COLUMNACCESS])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_USERCOLUMN_CHANGED_TRIGGER]() As System.Data.Linq.Table(Of [CTL_USERCOLUMN_CHANGED_TRIGGER])
		Get
			Return Me.GetTable(Of [CTL_USERCOLUMN_CHANGED_TRIGGER])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_USERPASSWORD_RESET]() As System.Data.Linq.Table(Of [CTL_USERPASSWORD_RESET])
		Get
			Return Me.GetTable(Of [CTL_USERPASSWORD_RESET])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_USERSESSION]() As System.Data.Linq.Table(Of [CTL_USERSESSION])
		Get
			Return Me.GetTable(Of [CTL_USERSESSION])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_WF_COMPLETEDSCOPE]() As System.Data.Linq.Table(Of [CTL_WF_COMPLETEDSCOPE])
		Get
			Return Me.GetTable(Of [CTL_WF_COMPLETEDSCOPE])
		End Get
	End Property
	
	Public ReadOnly Property [CTL_WF_INSTANCESTATE]() As System.Data.Linq.Table(Of [CTL_WF_INSTANCESTATE])
		Get
			Return Me.GetTable(Of [CTL_WF_INSTANCESTATE])
		End Get
	End Property
	
	Public ReadOnly Property [GROUP]() As System.Data.Linq.Table(Of [GROUP])
		Get
			Return Me.GetTable(Of [GROUP])
		End Get
	End Property
	
	Public ReadOnly Property [GROUP_ACTIVITY]() As System.Data.Linq.Table(Of [GROUP_ACTIVITY])
		Get
			Return Me.GetTable(Of [GROUP_ACTIVITY])
		End Get
	End Property
	
	Public ReadOnly Property [GROUP_CONTACT]() As System.Data.Linq.Table(Of [GROUP_CONTACT])
		Get
			Return Me.GetTable(Of [GROUP_CONTACT])
		End Get
	End Property
	
	Public ReadOnly Property [GROUP_HISTORY]() As System.Data.Linq.Table(Of [GROUP_HISTORY])
		Get
			Return Me.GetTable(Of [GROUP_HISTORY])
		End Get
	End Property
	
	Public ReadOnly Property [GROUP_NOTE]() As System.Data.Linq.Table(Of [GROUP_NOTE])
		Get
			Return Me.GetTable(Of [GROUP_NOTE])
		End Get
	End Property
	
	Public ReadOnly Property [GROUP_OPPORTUNITY]() As System.Data.Linq.Table(Of [GROUP_OPPORTUNITY])
		Get
			Return Me.GetTable(Of [GROUP_OPPORTUNITY])
		End Get
	End Property
	
	Public ReadOnly Property [HISTORY]() As System.Data.Linq.Table(Of [HISTORY])
		Get
			Return Me.GetTable(Of [HISTORY])
		End Get
	End Property
	
	Public ReadOnly Property [HISTORY_TYPE]() As System.Data.Linq.Table(Of [HISTORY_TYPE])
		Get
			Return Me.GetTable(Of [HISTORY_TYPE])
		End Get
	End Property
	
	Public ReadOnly Property [LOGON_HISTORY]() As System.Data.Linq.Table(Of [LOGON_HISTORY])
		Get
			Return Me.GetTable(Of [LOGON_HISTORY])
		End Get
	End Property
	
	Public ReadOnly Property [MY_RECORD_CONTACT]() As System.Data.Linq.Table(Of [MY_RECORD_CONTACT])
		Get
			Return Me.GetTable(Of [MY_RECORD_CONTACT])
		End Get
	End Property
	
	Public ReadOnly Property [NOTE]() As System.Data.Linq.Table(Of [NOTE])
		Get
			Return Me.GetTable(Of [NOTE])
		End Get
	End Property
	
	Public ReadOnly Property [OPPORTUNITY]() As System.Data.Linq.Table(Of [OPPORTUNITY])
		Get
			Return Me.GetTable(Of [OPPORTUNITY])
		End Get
	End Property
	
	Public ReadOnly Property [OPPORTUNITY_ACTIVITY]() As System.Data.Linq.Table(Of [OPPORTUNITY_ACTIVITY])
		Get
			Return Me.GetTable(Of [OPPORTUNITY_ACTIVITY])
		End Get
	End Property
	
	Public ReadOnly Property [OPPORTUNITY_HISTORY]() As System.Data.Linq.Table(Of [OPPORTUNITY_HISTORY])
		Get
			Return Me.GetTable(Of [OPPORTUNITY_HISTORY])
		End Get
	End Property
	
	Public ReadOnly Property [OPPORTUNITY_NOTE]() As System.Data.Linq.Table(Of [OPPORTUNITY_NOTE])
		Get
			Return Me.GetTable(Of [OPPORTUNITY_NOTE])
		End Get
	End Property
	
	Public ReadOnly Property [OPPORTUNITY_PRODUCTSERVICE]() As System.Data.Linq.Table(Of [OPPORTUNITY_PRODUCTSERVICE])
		Get
			Return Me.GetTable(Of [OPPORTUNITY_PRODUCTSERVICE])
		End Get
	End Property
	
	Public ReadOnly Property [PICKLIST]() As System.Data.Linq.Table(Of [PICKLIST])
		Get
			Return Me.GetTable(Of [PICKLIST])
		End Get
	End Property
	
	Public ReadOnly Property [PICKLIST_ITEM]() As System.Data.Linq.Table(Of [PICKLIST_ITEM])
		Get
			Return Me.GetTable(Of [PICKLIST_ITEM])
		End Get
	End Property
	
	Public ReadOnly Property [PROCESS]() As System.Data.Linq.Table(Of [PROCESS])
		Get
			Return Me.GetTable(Of [PROCESS])
		End Get
	End Property
	
	Public ReadOnly Property [PRODUCT]() As System.Data.Linq.Table(Of [PRODUCT])
		Get
			Return Me.GetTable(Of [PRODUCT])
		End Get
	End Property
	
	Public ReadOnly Property [PRODUCT_SERVICE]() As System.Data.Linq.Table(Of [PRODUCT_SERVICE])
		Get
			Return Me.GetTable(Of [PRODUCT_SERVICE])
		End Get
	End Property
	
	Public ReadOnly Property [RESOURCE]() As System.Data.Linq.Table(Of [RESOURCE])
		Get
			Return Me.GetTable(Of [RESOURCE])
		End Get
	End Property
	
	Public ReadOnly Property [SECONDARY_CONTACT]() As System.Data.Linq.Table(Of [SECONDARY_CONTACT])
		Get
			Return Me.GetTable(Of [SECONDARY_CONTACT])
		End Get
	End Property
	
	Public ReadOnly Property [STAGE]() As System.Data.Linq.Table(Of [STAGE])
		Get
			Return Me.GetTable(Of [STAGE])
		End Get
	End Property
	
	Public ReadOnly Property [SYNC_DATABASE]() As System.Data.Linq.Table(Of [SYNC_DATABASE])
		Get
			Return Me.GetTable(Of [SYNC_DATABASE])
		End Get
	End Property
	
	Public ReadOnly Property [SYNC_DBMAP_INFORMATION]() As System.Data.Linq.Table(Of [SYNC_DBMAP_INFORMATION])
		Get
			Return Me.GetTable(Of [SYNC_DBMAP_INFORMATION])
		End Get
	End Property
	
	Public ReadOnly Property [SYNC_DBMAP_INFORMATION_HISTORY]() As System.Data.Linq.Table(Of [SYNC_DBMAP_INFORMATION_HISTORY])
		Get
			Return Me.GetTable(Of [SYNC_DBMAP_INFORMATION_HISTORY])
		End Get
	End Property
	
	Public ReadOnly Property [SYNC_DBMAP_SESSION]() As System.Data.Linq.Table(Of [SYNC_DBMAP_SESSION])
		Get
			Return Me.GetTable(Of [SYNC_DBMAP_SESSION])
		End Get
	End Property
	
	Public ReadOnly Property [SYNC_LOG_ADD]() As System.Data.Linq.Table(Of [SYNC_LOG_ADD])
		Get
			Return Me.GetTable(Of [SYNC_LOG_ADD])
		End Get
	End Property
	
	Public ReadOnly Property [SYNC_LOG_DELETE]() As System.Data.Linq.Table(Of [SYNC_LOG_DELETE])
		Get
			Return Me.GetTable(Of [SYNC_LOG_DELETE])
		End Get
	End Property
	
	Public ReadOnly Property [SYNC_LOG_EXCEPTION]() As System.Data.Linq.Table(Of [SYNC_LOG_EXCEPTION])
		Get
			Return Me.GetTable(Of [SYNC_LOG_EXCEPTION])
		End Get
	End Property
	
	Public ReadOnly Property [SYNC_LOG_FILE]() As System.Data.Linq.Table(Of [SYNC_LOG_FILE])
		Get
			Return Me.GetTable(Of [SYNC_LOG_FILE])
		End Get
	End Property
	
	Public ReadOnly Property [SYNC_LOG_UPDATE]() As System.Data.Linq.Table(Of [SYNC_LOG_UPDATE])
		Get
			Return Me.GetTable(Of [SYNC_LOG_UPDATE])
		End Get
	End Property
	
	Public ReadOnly Property [SYNC_SUBSCRIPTION]() As System.Data.Linq.Table(Of [SYNC_SUBSCRIPTION])
		Get
			Return Me.GetTable(Of [SYNC_SUBSCRIPTION])
		End Get
	End Property
	
	Public ReadOnly Property [SYNCSET]() As System.Data.Linq.Table(Of [SYNCSET])
		Get
			Return Me.GetTable(Of [SYNCSET])
		End Get
	End Property
	
	Public ReadOnly Property [SYNCSET_ACCESSOR]() As System.Data.Linq.Table(Of [SYNCSET_ACCESSOR])
		Get
			Return Me.GetTable(Of [SYNCSET_ACCESSOR])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACCESSOR]() As System.Data.Linq.Table(Of [TBL_ACCESSOR])
		Get
			Return Me.GetTable(Of [TBL_ACCESSOR])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACCESSOR_ACTIVITY]() As System.Data.Linq.Table(Of [TBL_ACCESSOR_ACTIVITY])
		Get
			Return Me.GetTable(Of [TBL_ACCESSOR_ACTIVITY])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACCESSOR_ACTIVITY_CLEARED]() As System.Data.Linq.Table(Of [TBL_ACCESSOR_ACTIVITY_CLEARED])
		Get
			Return Me.GetTable(Of [TBL_ACCESSOR_ACTIVITY_CLEARED])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACCESSOR_DELEGATE]() As System.Data.Linq.Table(Of [TBL_ACCESSOR_DELEGATE])
		Get
			Return Me.GetTable(Of [TBL_ACCESSOR_DELEGATE])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACCESSOR_PREFERENCE]() As System.Data.Linq.Table(Of [TBL_ACCESSOR_PREFERENCE])
		Get
			Return Me.GetTable(Of [TBL_ACCESSOR_PREFERENCE])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACCESSOR_SETTING]() As System.Data.Linq.Table(Of [TBL_ACCESSOR_SETTING])
		Get
			Return Me.GetTable(Of [TBL_ACCESSOR_SETTING])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACTIVITY]() As System.Data.Linq.Table(Of [TBL_ACTIVITY])
		Get
			Return Me.GetTable(Of [TBL_ACTIVITY])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACTIVITYPRIORITY]() As System.Data.Linq.Table(Of [TBL_ACTIVITYPRIORITY])
		Get
			Return Me.GetTable(Of [TBL_ACTIVITYPRIORITY])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACTIVITYSERIES]() As System.Data.Linq.Table(Of [TBL_ACTIVITYSERIES])
		Get
			Return Me.GetTable(Of [TBL_ACTIVITYSERIES])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACTIVITYSERIESAPPLIED]() As System.Data.Linq.Table(Of [TBL_ACTIVITYSERIESAPPLIED])
		Get
			Return Me.GetTable(Of [TBL_ACTIVITYSERIESAPPLIED])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACTIVITYSERIESITEM]() As System.Data.Linq.Table(Of [TBL_ACTIVITYSERIESITEM])
		Get
			Return Me.GetTable(Of [TBL_ACTIVITYSERIESITEM])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ACTIVITYTYPE]() As System.Data.Linq.Table(Of [TBL_ACTIVITYTYPE])
		Get
			Return Me.GetTable(Of [TBL_ACTIVITYTYPE])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_ADDRESS]() As System.Data.Linq.Table(Of [TBL_ADDRESS])
		Get
			Return Me.GetTable(Of [TBL_ADDRESS])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_AL_ACTIVITY]() As System.Data.Linq.Table(Of [TBL_AL_ACTIVITY])
		Get
			Return Me.GetTable(Of [TBL_AL_ACTIVITY])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_AL_ACTIVITY_EXTERNALID]() As System.Data.Linq.Table(Of [TBL_AL_ACTIVITY_EXTERNALID])
		Get
			Return Me.GetTable(Of [TBL_AL_ACTIVITY_EXTERNALID])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_AL_DATAMAPPING]() As System.Data.Linq.Table(Of [TBL_AL_DATAMAPPING])
		Get
			Return Me.GetTable(Of [TBL_AL_DATAMAPPING])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_AL_DRIVERCONFIG]() As System.Data.Linq.Table(Of [TBL_AL_DRIVERCONFIG])
		Get
			Return Me.GetTable(Of [TBL_AL_DRIVERCONFIG])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_AL_LINK]() As System.Data.Linq.Table(Of [TBL_AL_LINK])
		Get
			Return Me.GetTable(Of [TBL_AL_LINK])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_AL_SCHEDULEDFOR]() As System.Data.Linq.Table(Of [TBL_AL_SCHEDULEDFOR])
		Get
			Return Me.GetTable(Of [TBL_AL_SCHEDULEDFOR])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_AL_SYNCDATA]() As System.Data.Linq.Table(Of [TBL_AL_SYNCDATA])
		Get
			Return Me.GetTable(Of [TBL_AL_SYNCDATA])
		End Get
	End Property
	
	Public ReadOnly Property [TBL_AL_USERSETTING]() As System.Data.Linq.Table(Of [TBL_AL_USERSETTING])
		Get
			Return Me.GetTable(Of [TBL_AL_USERSETTING])
		End Get
	End Property
End Class
