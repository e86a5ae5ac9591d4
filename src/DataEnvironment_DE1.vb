' Exposes three database tables as read-only recordsets that share one connection. The constructor
' builds the connection, one command per table and a matching recordset, and registers each with
' the base class under the command's name, but opens nothing. Each command method opens the
' connection if it is closed, binds its command to it and reopens its recordset. Callers must
' therefore call a command method before reading the matching recordset field.
Option Strict Off
Option Explicit On
<System.Runtime.InteropServices.ProgId("DataEnvironment_DE1_NET.DataEnvironment_DE1")> _
Public Class DataEnvironment_DE1
	Inherits Microsoft.VisualBasic.Compatibility.VB6.BaseDataEnvironment
	
	#Region "Designer supporting properties"
	Public WithEvents rsCMUserDefine As ADODB.Recordset
	Public WithEvents rsCMRetailPrice As ADODB.Recordset
	Public WithEvents CnPB As ADODB.Connection
	Public WithEvents rsCMItemHeader As ADODB.Recordset
	#End Region 
	
	#Region "Designer Generated Connection and Command Objects"
	Private m_CMItemHeader As ADODB.Command
	Private m_CMRetailPrice As ADODB.Command
	Private m_CMUserDefine As ADODB.Command
	#End Region
	
	Public Sub New()
		MyBase.New()
		
		#Region "Designer Generated Initialization"
		CnPB = New ADODB.Connection()
		CnPB.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\sncdb\SNCENTDB.mdb;Persist Security Info=False;"
		' The connection is only registered here; it stays closed until the first command method
		' runs.
		m_Connections.Add(CnPB, "CnPB")
		m_CMItemHeader = New ADODB.Command()
		rsCMItemHeader = New ADODB.Recordset()
		m_CMItemHeader.Name = "CMItemHeader"
		' With adCmdTable the back-quoted name is treated as a table, so opening the recordset
		' fetches every row and column.
		m_CMItemHeader.CommandText = "`ItemHeader`"
		m_CMItemHeader.CommandType = ADODB.CommandTypeEnum.adCmdTable
		' A client-side static cursor holds a full snapshot of the table; with adLockReadOnly,
		' changes to it are never written back.
		rsCMItemHeader.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsCMItemHeader.CursorType = ADODB.CursorTypeEnum.adOpenStatic
		rsCMItemHeader.LockType = ADODB.LockTypeEnum.adLockReadOnly
		' Because the command gets its ActiveConnection only in CMItemHeader, this recordset
		' should be opened through that method rather than directly.
		rsCMItemHeader.Source = m_CMItemHeader
		m_Commands.Add(m_CMItemHeader, "CMItemHeader")
		m_Recordsets.Add(rsCMItemHeader, "CMItemHeader")
		m_CMRetailPrice = New ADODB.Command()
		rsCMRetailPrice = New ADODB.Recordset()
		m_CMRetailPrice.Name = "CMRetailPrice"
		m_CMRetailPrice.CommandText = "`RetailPrice`"
		m_CMRetailPrice.CommandType = ADODB.CommandTypeEnum.adCmdTable
		rsCMRetailPrice.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsCMRetailPrice.CursorType = ADODB.CursorTypeEnum.adOpenStatic
		rsCMRetailPrice.LockType = ADODB.LockTypeEnum.adLockReadOnly
		rsCMRetailPrice.Source = m_CMRetailPrice
		m_Commands.Add(m_CMRetailPrice, "CMRetailPrice")
		m_Recordsets.Add(rsCMRetailPrice, "CMRetailPrice")
		m_CMUserDefine = New ADODB.Command()
		rsCMUserDefine = New ADODB.Recordset()
		m_CMUserDefine.Name = "CMUserDefine"
		' The table name differs from the command name; callers reach it by the name
		' "CMUserDefine".
		m_CMUserDefine.CommandText = "`UserDefinedSupRecords`"
		m_CMUserDefine.CommandType = ADODB.CommandTypeEnum.adCmdTable
		rsCMUserDefine.CursorLocation = ADODB.CursorLocationEnum.adUseClient
		rsCMUserDefine.CursorType = ADODB.CursorTypeEnum.adOpenStatic
		rsCMUserDefine.LockType = ADODB.LockTypeEnum.adLockReadOnly
		rsCMUserDefine.Source = m_CMUserDefine
		m_Commands.Add(m_CMUserDefine, "CMUserDefine")
		m_Recordsets.Add(rsCMUserDefine, "CMUserDefine")
		#End Region 
	End Sub
	
	#Region "Data Command Methods"
	Public Sub CMItemHeader()
		' The shared connection opens on the first command called and stays open for the others.
		If CnPB.State = ADODB.ObjectStateEnum.adStateClosed Then
			CnPB.Open()
		End If
		' ADO raises an error when Open is called on an already open recordset, so each call
		' closes it first and then refetches the whole table.
		If rsCMItemHeader.State = ADODB.ObjectStateEnum.adStateOpen Then rsCMItemHeader.Close()
		' The connection is bound again on every call, so a reopened CnPB is picked up.
		m_CMItemHeader.ActiveConnection = CnPB
		rsCMItemHeader.Open()
	End Sub
	
	Public Sub CMRetailPrice()
		If CnPB.State = ADODB.ObjectStateEnum.adStateClosed Then
			CnPB.Open()
		End If
		' As in CMItemHeader, each call closes and refetches the whole table.
		If rsCMRetailPrice.State = ADODB.ObjectStateEnum.adStateOpen Then rsCMRetailPrice.Close()
		m_CMRetailPrice.ActiveConnection = CnPB
		rsCMRetailPrice.Open()
	End Sub
	
	Public Sub CMUserDefine()
		If CnPB.State = ADODB.ObjectStateEnum.adStateClosed Then
			CnPB.Open()
		End If
		' A fresh open makes the recordset reflect rows changed since the last call.
		If rsCMUserDefine.State = ADODB.ObjectStateEnum.adStateOpen Then rsCMUserDefine.Close()
		m_CMUserDefine.ActiveConnection = CnPB
		rsCMUserDefine.Open()
	End Sub
	#End Region
End Class
