' Reads and writes rows of the Settings table for the typed Brimat1DataSet over OLE DB, wrapped in
' one component class. The OleDbDataAdapter, the OleDbConnection and a one-entry command array are
' each created on first read. The adapter's insert command and the SELECT command take their
' connection from the Connection property, so they share one connection. Fill and GetData attach
' the stored SELECT as the adapter's SelectCommand on every call. Insert binds its 46 arguments by
' position into the adapter's InsertCommand and runs it directly, and the Update overloads pass
' rows on to the adapter. Setting Connection or Transaction pushes the new object onto those
' commands.
Namespace Brimat1DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class SettingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created by InitAdapter on the first read of Adapter. It holds the table mapping and the
        ''' InsertCommand, and it receives a SelectCommand each time Fill or GetData runs. It is
        ''' declared WithEvents so that adapter events could be handled in this class with Handles
        ''' clauses.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        ''' <summary>
        ''' Shared by the commands this class builds. It stays Nothing until the Connection getter
        ''' runs InitConnection or a caller assigns a connection.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' Changed only through the Transaction property, whose setter copies it onto the commands.
        ''' Nothing in this class begins, commits or rolls back a transaction.
        ''' </summary>
        Private _transaction As Global.System.Data.OleDb.OleDbTransaction
        
        ''' <summary>
        ''' Built on first read of CommandCollection as an array with one slot, index 0. That slot
        ''' holds the SELECT used by Fill and GetData.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table before loading rows into it.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' Turns ClearBeforeFill on, so Fill replaces the table's rows rather than adding to them
        ''' unless a caller turns the flag off. The constructor opens nothing and reads no settings;
        ''' that work waits until the adapter, connection or commands are first needed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Builds the adapter on first read. Because InitAdapter reads Connection, this first read
        ''' can also create the connection from settings.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Reading gives the current connection, building one from settings if none exists. Writing
        ''' stores the new connection and re-points the adapter's insert, delete and update
        ''' commands, where present, and the SELECT command at it. This lets the adapter run on a
        ''' connection opened elsewhere.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' On the first read the connection is created from settings. Later reads return
                ' the same object until a caller assigns another.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' The value is stored before Adapter is read below. If the adapter does not exist
                ' yet, InitAdapter builds its InsertCommand from Me.Connection, which by then
                ' already returns this new value.
                Me._connection = value
                ' InitAdapter creates only an InsertCommand, so the delete and update branches
                ' find a command only if other code in the assembly has assigned one through
                ' Adapter.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection builds the SELECT command if needed. The Nothing test
                ' skips any empty slot in the array.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.OleDb.OleDbCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a transaction copies it onto the SELECT command and onto any insert, delete or
        ''' update command on the adapter. In OLE DB, a command run on a connection with a pending
        ''' transaction must carry that transaction. For that reason, the transaction passed here
        ''' must belong to the connection set through Connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                ' CommandCollection builds the SELECT command first if needed, so the transaction
                ' is attached even before the first Fill.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' The Adapter getter creates the adapter when it is missing, so the test on each
                ' command decides what is assigned. Of these three commands, InitAdapter creates
                ' only the insert one.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so derived adapters can reach the command array. Like the adapter and the
        ''' connection, it is built on first read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                ' The first read builds the array and its SELECT command. Later reads return the
                ' same array, so both setters and both query methods work on one command object.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Only Fill reads this flag. GetData always loads into a new, empty table, so the flag has
        ''' no effect there.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Builds the adapter with a mapping from the result set to the dataset table Settings and
        ''' an INSERT command with 46 positional parameters. No SelectCommand is set here, because
        ''' Fill and GetData assign it on each call. No UpdateCommand or DeleteCommand is set
        ''' either. DbDataAdapter.Update therefore runs the InsertCommand for added rows and raises
        ''' an exception when it meets a modified or deleted row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            ' One mapping serves both reading and saving. It maps the source table name "Table" to
            ' the dataset table Settings.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Settings"
            ' Source and dataset column names are identical here, 46 pairs in all. If a database
            ' column is renamed, its entry here, its place in the SELECT and INSERT text, and its
            ' parameter must all change together.
            tableMapping.ColumnMappings.Add("Section", "Section")
            tableMapping.ColumnMappings.Add("ShowResults", "ShowResults")
            tableMapping.ColumnMappings.Add("ShowOwnResult", "ShowOwnResult")
            tableMapping.ColumnMappings.Add("RepeatResults", "RepeatResults")
            tableMapping.ColumnMappings.Add("MaximumResults", "MaximumResults")
            tableMapping.ColumnMappings.Add("ShowPercentage", "ShowPercentage")
            tableMapping.ColumnMappings.Add("GroupSections", "GroupSections")
            tableMapping.ColumnMappings.Add("ScorePoints", "ScorePoints")
            tableMapping.ColumnMappings.Add("EnterResultsMethod", "EnterResultsMethod")
            tableMapping.ColumnMappings.Add("ShowPairNumbers", "ShowPairNumbers")
            tableMapping.ColumnMappings.Add("IntermediateResults", "IntermediateResults")
            tableMapping.ColumnMappings.Add("AutopoweroffTime", "AutopoweroffTime")
            tableMapping.ColumnMappings.Add("VerificationTime", "VerificationTime")
            tableMapping.ColumnMappings.Add("ShowContract", "ShowContract")
            tableMapping.ColumnMappings.Add("LeadCard", "LeadCard")
            tableMapping.ColumnMappings.Add("MemberNumbers", "MemberNumbers")
            tableMapping.ColumnMappings.Add("MemberNumbersNoBlankEntry", "MemberNumbersNoBlankEntry")
            tableMapping.ColumnMappings.Add("BoardOrderVerification", "BoardOrderVerification")
            tableMapping.ColumnMappings.Add("HandRecordValidation", "HandRecordValidation")
            tableMapping.ColumnMappings.Add("AutoShutDownBPC", "AutoShutDownBPC")
            tableMapping.ColumnMappings.Add("BM2PINcode", "BM2PINcode")
            tableMapping.ColumnMappings.Add("BM2ConfirmNP", "BM2ConfirmNP")
            tableMapping.ColumnMappings.Add("BM2RemainingBoards", "BM2RemainingBoards")
            tableMapping.ColumnMappings.Add("BM2NextSeatings", "BM2NextSeatings")
            tableMapping.ColumnMappings.Add("BM2ScoreRecap", "BM2ScoreRecap")
            tableMapping.ColumnMappings.Add("BM2AutoShowScoreRecap", "BM2AutoShowScoreRecap")
            tableMapping.ColumnMappings.Add("BM2ScoreCorrection", "BM2ScoreCorrection")
            tableMapping.ColumnMappings.Add("BM2AutoBoardNumber", "BM2AutoBoardNumber")
            tableMapping.ColumnMappings.Add("BM2FirstBoardManually", "BM2FirstBoardManually")
            tableMapping.ColumnMappings.Add("BM2ResultsOverview", "BM2ResultsOverview")
            tableMapping.ColumnMappings.Add("BM2ShowPlayerNames", "BM2ShowPlayerNames")
            tableMapping.ColumnMappings.Add("BM2Ranking", "BM2Ranking")
            tableMapping.ColumnMappings.Add("BM2GameSummary", "BM2GameSummary")
            tableMapping.ColumnMappings.Add("BM2SummaryPoints", "BM2SummaryPoints")
            tableMapping.ColumnMappings.Add("BM2PairNumberEntry", "BM2PairNumberEntry")
            tableMapping.ColumnMappings.Add("BM2ResetFunctionKey", "BM2ResetFunctionKey")
            tableMapping.ColumnMappings.Add("BM2RecordBidding", "BM2RecordBidding")
            tableMapping.ColumnMappings.Add("BM2RecordPlay", "BM2RecordPlay")
            tableMapping.ColumnMappings.Add("BM2ValidateRecording", "BM2ValidateRecording")
            tableMapping.ColumnMappings.Add("BM2ShowHands", "BM2ShowHands")
            tableMapping.ColumnMappings.Add("BM2NumberValidation", "BM2NumberValidation")
            tableMapping.ColumnMappings.Add("BM2NameSource", "BM2NameSource")
            tableMapping.ColumnMappings.Add("BM2ViewHandRecord", "BM2ViewHandRecord")
            tableMapping.ColumnMappings.Add("BM2EnterHandRecord", "BM2EnterHandRecord")
            tableMapping.ColumnMappings.Add("BM2EnterHandRecordWhen", "BM2EnterHandRecordWhen")
            tableMapping.ColumnMappings.Add("BM2TextBasedNumber", "BM2TextBasedNumber")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The insert command uses the connection from the Connection property. Reading that
            ' property here may itself create the connection from settings.
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' OLE DB parameters are positional: each ? takes the parameter at the same position.
            ' The column list, the 46 placeholders and the Parameters added below must therefore
            ' stay in the same order. Column names are quoted with backticks.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `Settings` (`Section`, `ShowResults`, `ShowOwnResult`, `RepeatResult"& _ 
                "s`, `MaximumResults`, `ShowPercentage`, `GroupSections`, `ScorePoints`, `EnterRe"& _ 
                "sultsMethod`, `ShowPairNumbers`, `IntermediateResults`, `AutopoweroffTime`, `Ver"& _ 
                "ificationTime`, `ShowContract`, `LeadCard`, `MemberNumbers`, `MemberNumbersNoBla"& _ 
                "nkEntry`, `BoardOrderVerification`, `HandRecordValidation`, `AutoShutDownBPC`, `"& _ 
                "BM2PINcode`, `BM2ConfirmNP`, `BM2RemainingBoards`, `BM2NextSeatings`, `BM2ScoreR"& _ 
                "ecap`, `BM2AutoShowScoreRecap`, `BM2ScoreCorrection`, `BM2AutoBoardNumber`, `BM2"& _ 
                "FirstBoardManually`, `BM2ResultsOverview`, `BM2ShowPlayerNames`, `BM2Ranking`, `"& _ 
                "BM2GameSummary`, `BM2SummaryPoints`, `BM2PairNumberEntry`, `BM2ResetFunctionKey`"& _ 
                ", `BM2RecordBidding`, `BM2RecordPlay`, `BM2ValidateRecording`, `BM2ShowHands`, `"& _ 
                "BM2NumberValidation`, `BM2NameSource`, `BM2ViewHandRecord`, `BM2EnterHandRecord`"& _ 
                ", `BM2EnterHandRecordWhen`, `BM2TextBasedNumber`) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?, ?, ?, ?, ?, "& _ 
                "?, ?, ?, ?, ?, ?)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Each parameter has size, precision and scale 0 and direction Input. During an
            ' adapter Update it takes its value from the same-named column's Current row version,
            ' while Insert sets Value by index instead. SmallInt parameters carry Short values and
            ' Boolean parameters carry True or False.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("Section", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "Section", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ShowResults", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ShowResults", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ShowOwnResult", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ShowOwnResult", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("RepeatResults", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "RepeatResults", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("MaximumResults", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MaximumResults", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ShowPercentage", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ShowPercentage", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("GroupSections", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "GroupSections", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ScorePoints", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ScorePoints", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("EnterResultsMethod", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "EnterResultsMethod", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ShowPairNumbers", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ShowPairNumbers", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("IntermediateResults", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "IntermediateResults", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AutopoweroffTime", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AutopoweroffTime", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("VerificationTime", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "VerificationTime", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("ShowContract", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "ShowContract", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("LeadCard", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "LeadCard", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("MemberNumbers", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MemberNumbers", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("MemberNumbersNoBlankEntry", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "MemberNumbersNoBlankEntry", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BoardOrderVerification", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BoardOrderVerification", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("HandRecordValidation", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "HandRecordValidation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("AutoShutDownBPC", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "AutoShutDownBPC", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The only text parameter in the command. VarWChar sends the string as Unicode text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2PINcode", Global.System.Data.OleDb.OleDbType.VarWChar, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2PINcode", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2ConfirmNP", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2ConfirmNP", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2RemainingBoards", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2RemainingBoards", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2NextSeatings", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2NextSeatings", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2ScoreRecap", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2ScoreRecap", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2AutoShowScoreRecap", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2AutoShowScoreRecap", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2ScoreCorrection", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2ScoreCorrection", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2AutoBoardNumber", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2AutoBoardNumber", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2FirstBoardManually", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2FirstBoardManually", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2ResultsOverview", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2ResultsOverview", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2ShowPlayerNames", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2ShowPlayerNames", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2Ranking", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2Ranking", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2GameSummary", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2GameSummary", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2SummaryPoints", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2SummaryPoints", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2PairNumberEntry", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2PairNumberEntry", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2ResetFunctionKey", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2ResetFunctionKey", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2RecordBidding", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2RecordBidding", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2RecordPlay", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2RecordPlay", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2ValidateRecording", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2ValidateRecording", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2ShowHands", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2ShowHands", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2NumberValidation", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2NumberValidation", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2NameSource", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2NameSource", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2ViewHandRecord", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2ViewHandRecord", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2EnterHandRecord", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2EnterHandRecord", Global.System.Data.DataRowVersion.Current, false, Nothing))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2EnterHandRecordWhen", Global.System.Data.OleDb.OleDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2EnterHandRecordWhen", Global.System.Data.DataRowVersion.Current, false, Nothing))
            ' The last parameter, index 45, which fills the last ? in the INSERT text.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter("BM2TextBasedNumber", Global.System.Data.OleDb.OleDbType.[Boolean], 0, Global.System.Data.ParameterDirection.Input, CType(0,Byte), CType(0,Byte), "BM2TextBasedNumber", Global.System.Data.DataRowVersion.Current, false, Nothing))
        End Sub
        
        ''' <summary>
        ''' Creates the connection unopened, with its string read from the application setting
        ''' Brimat1ConnectionString1. Opening is left to the adapter during Fill and Update, or to
        ''' Insert.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Alles_Bridge_2._0.My.MySettings.Default.Brimat1ConnectionString1
        End Sub
        
        ''' <summary>
        ''' New OleDbCommand(0) {} makes an array with upper bound 0, which holds one element. The
        ''' SELECT lists the same 46 columns as the table mapping and has no WHERE clause, so every
        ''' row of Settings is read. Section is written in brackets to quote it as a column name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            ' The select-list order matches the mapping order. Columns are matched to the table by
            ' name through the mapping, not by position.
            Me._commandCollection(0).CommandText = "SELECT [Section], ShowResults, ShowOwnResult, RepeatResults, MaximumResults, Show"& _ 
                "Percentage, GroupSections, ScorePoints, EnterResultsMethod, ShowPairNumbers, Int"& _ 
                "ermediateResults, AutopoweroffTime, VerificationTime, ShowContract, LeadCard, Me"& _ 
                "mberNumbers, MemberNumbersNoBlankEntry, BoardOrderVerification, HandRecordValida"& _ 
                "tion, AutoShutDownBPC, BM2PINcode, BM2ConfirmNP, BM2RemainingBoards, BM2NextSeat"& _ 
                "ings, BM2ScoreRecap, BM2AutoShowScoreRecap, BM2ScoreCorrection, BM2AutoBoardNumb"& _ 
                "er, BM2FirstBoardManually, BM2ResultsOverview, BM2ShowPlayerNames, BM2Ranking, B"& _ 
                "M2GameSummary, BM2SummaryPoints, BM2PairNumberEntry, BM2ResetFunctionKey, BM2Rec"& _ 
                "ordBidding, BM2RecordPlay, BM2ValidateRecording, BM2ShowHands, BM2NumberValidati"& _ 
                "on, BM2NameSource, BM2ViewHandRecord, BM2EnterHandRecord, BM2EnterHandRecordWhen"& _ 
                ", BM2TextBasedNumber FROM Settings"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads all Settings rows into the caller's table and returns the count the adapter
        ''' reports as rows added or refreshed. With ClearBeforeFill on, the table is emptied first,
        ''' so two calls in a row leave one copy of the data. DbDataAdapter.Fill opens a closed
        ''' connection for the read and closes it again afterward.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As Brimat1DataSet.SettingsDataTable) As Integer
            ' SelectCommand is reassigned on every call so the adapter always reads with the
            ' SELECT held in CommandCollection.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Clearing happens before the read. If the query then fails, the caller's table is
            ' left empty rather than holding its old rows.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Runs the same query as Fill, but into a newly created SettingsDataTable that is then
        ''' returned. The row count from the adapter is discarded, and ClearBeforeFill plays no part
        ''' because the new table starts empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As Brimat1DataSet.SettingsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' A new table on each call means repeated calls return separate objects. Changes made
            ' to one returned table do not appear in another.
            Dim dataTable As Brimat1DataSet.SettingsDataTable = New Brimat1DataSet.SettingsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends the table's pending changes through the adapter and returns the number of rows the
        ''' adapter reports as saved. Added rows run the InsertCommand built in InitAdapter, binding
        ''' each parameter from the row's Current values. Unchanged rows are skipped.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As Brimat1DataSet.SettingsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Saves pending changes of the dataset's Settings table, passing "Settings" as the source
        ''' table name the adapter uses to find the rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As Brimat1DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Settings")
        End Function
        
        ''' <summary>
        ''' Wraps the single row in a one-element array so it follows the same path as the row-array
        ''' overload. An unchanged row is skipped and the call returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' Parameters find their values through their SourceColumn names. Rows passed here
        ''' therefore need columns named like those of Settings, whatever table they come from.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Writes one row straight to the database with the adapter's InsertCommand, without any
        ''' DataTable, and returns the affected-row count from ExecuteNonQuery. Arguments are stored
        ''' into Parameters by index, 0 to 45, in the order of the INSERT column list. A Nullable(Of
        ''' Short) without a value, and a BM2PINcode of Nothing, are sent as DBNull. Boolean
        ''' arguments cannot be null and are always sent as True or False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal Section As Global.System.Nullable(Of Short), _
                    ByVal ShowResults As Boolean, _
                    ByVal ShowOwnResult As Boolean, _
                    ByVal RepeatResults As Boolean, _
                    ByVal MaximumResults As Global.System.Nullable(Of Short), _
                    ByVal ShowPercentage As Boolean, _
                    ByVal GroupSections As Boolean, _
                    ByVal ScorePoints As Global.System.Nullable(Of Short), _
                    ByVal EnterResultsMethod As Global.System.Nullable(Of Short), _
                    ByVal ShowPairNumbers As Boolean, _
                    ByVal IntermediateResults As Boolean, _
                    ByVal AutopoweroffTime As Global.System.Nullable(Of Short), _
                    ByVal VerificationTime As Global.System.Nullable(Of Short), _
                    ByVal ShowContract As Global.System.Nullable(Of Short), _
                    ByVal LeadCard As Boolean, _
                    ByVal MemberNumbers As Boolean, _
                    ByVal MemberNumbersNoBlankEntry As Boolean, _
                    ByVal BoardOrderVerification As Boolean, _
                    ByVal HandRecordValidation As Boolean, _
                    ByVal AutoShutDownBPC As Boolean, _
                    ByVal BM2PINcode As String, _
                    ByVal BM2ConfirmNP As Boolean, _
                    ByVal BM2RemainingBoards As Boolean, _
                    ByVal BM2NextSeatings As Boolean, _
                    ByVal BM2ScoreRecap As Boolean, _
                    ByVal BM2AutoShowScoreRecap As Boolean, _
                    ByVal BM2ScoreCorrection As Boolean, _
                    ByVal BM2AutoBoardNumber As Boolean, _
                    ByVal BM2FirstBoardManually As Boolean, _
                    ByVal BM2ResultsOverview As Global.System.Nullable(Of Short), _
                    ByVal BM2ShowPlayerNames As Global.System.Nullable(Of Short), _
                    ByVal BM2Ranking As Global.System.Nullable(Of Short), _
                    ByVal BM2GameSummary As Boolean, _
                    ByVal BM2SummaryPoints As Global.System.Nullable(Of Short), _
                    ByVal BM2PairNumberEntry As Global.System.Nullable(Of Short), _
                    ByVal BM2ResetFunctionKey As Boolean, _
                    ByVal BM2RecordBidding As Boolean, _
                    ByVal BM2RecordPlay As Boolean, _
                    ByVal BM2ValidateRecording As Boolean, _
                    ByVal BM2ShowHands As Boolean, _
                    ByVal BM2NumberValidation As Global.System.Nullable(Of Short), _
                    ByVal BM2NameSource As Global.System.Nullable(Of Short), _
                    ByVal BM2ViewHandRecord As Boolean, _
                    ByVal BM2EnterHandRecord As Boolean, _
                    ByVal BM2EnterHandRecordWhen As Global.System.Nullable(Of Short), _
                    ByVal BM2TextBasedNumber As Boolean) As Integer
            ' Each nullable Short follows this pattern. For example, Section passed as Nothing
            ' sends DBNull for parameter 0, while Section 3 sends the Short value 3.
            If (Section.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = CShort(Section.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            ' Boolean arguments need no null branch. Their value is stored directly in the
            ' parameter at the matching index.
            Me.Adapter.InsertCommand.Parameters(1).Value = CBool(ShowResults)
            Me.Adapter.InsertCommand.Parameters(2).Value = CBool(ShowOwnResult)
            Me.Adapter.InsertCommand.Parameters(3).Value = CBool(RepeatResults)
            If (MaximumResults.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CShort(MaximumResults.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CBool(ShowPercentage)
            Me.Adapter.InsertCommand.Parameters(6).Value = CBool(GroupSections)
            If (ScorePoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CShort(ScorePoints.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (EnterResultsMethod.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CShort(EnterResultsMethod.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(9).Value = CBool(ShowPairNumbers)
            Me.Adapter.InsertCommand.Parameters(10).Value = CBool(IntermediateResults)
            If (AutopoweroffTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CShort(AutopoweroffTime.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (VerificationTime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CShort(VerificationTime.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (ShowContract.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CShort(ShowContract.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(14).Value = CBool(LeadCard)
            Me.Adapter.InsertCommand.Parameters(15).Value = CBool(MemberNumbers)
            Me.Adapter.InsertCommand.Parameters(16).Value = CBool(MemberNumbersNoBlankEntry)
            Me.Adapter.InsertCommand.Parameters(17).Value = CBool(BoardOrderVerification)
            Me.Adapter.InsertCommand.Parameters(18).Value = CBool(HandRecordValidation)
            Me.Adapter.InsertCommand.Parameters(19).Value = CBool(AutoShutDownBPC)
            ' The string argument is tested against Nothing rather than HasValue. Any other string
            ' is passed as given.
            If (BM2PINcode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(BM2PINcode,String)
            End If
            Me.Adapter.InsertCommand.Parameters(21).Value = CBool(BM2ConfirmNP)
            Me.Adapter.InsertCommand.Parameters(22).Value = CBool(BM2RemainingBoards)
            Me.Adapter.InsertCommand.Parameters(23).Value = CBool(BM2NextSeatings)
            Me.Adapter.InsertCommand.Parameters(24).Value = CBool(BM2ScoreRecap)
            Me.Adapter.InsertCommand.Parameters(25).Value = CBool(BM2AutoShowScoreRecap)
            Me.Adapter.InsertCommand.Parameters(26).Value = CBool(BM2ScoreCorrection)
            Me.Adapter.InsertCommand.Parameters(27).Value = CBool(BM2AutoBoardNumber)
            Me.Adapter.InsertCommand.Parameters(28).Value = CBool(BM2FirstBoardManually)
            If (BM2ResultsOverview.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = CShort(BM2ResultsOverview.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (BM2ShowPlayerNames.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CShort(BM2ShowPlayerNames.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (BM2Ranking.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CShort(BM2Ranking.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(32).Value = CBool(BM2GameSummary)
            If (BM2SummaryPoints.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CShort(BM2SummaryPoints.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (BM2PairNumberEntry.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = CShort(BM2PairNumberEntry.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(35).Value = CBool(BM2ResetFunctionKey)
            Me.Adapter.InsertCommand.Parameters(36).Value = CBool(BM2RecordBidding)
            Me.Adapter.InsertCommand.Parameters(37).Value = CBool(BM2RecordPlay)
            Me.Adapter.InsertCommand.Parameters(38).Value = CBool(BM2ValidateRecording)
            Me.Adapter.InsertCommand.Parameters(39).Value = CBool(BM2ShowHands)
            If (BM2NumberValidation.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = CShort(BM2NumberValidation.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (BM2NameSource.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = CShort(BM2NameSource.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(42).Value = CBool(BM2ViewHandRecord)
            Me.Adapter.InsertCommand.Parameters(43).Value = CBool(BM2EnterHandRecord)
            If (BM2EnterHandRecordWhen.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = CShort(BM2EnterHandRecordWhen.Value)
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(45).Value = CBool(BM2TextBasedNumber)
            ' The state is recorded before any opening so the Finally block can tell whether this
            ' call opened the connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            ' ConnectionState is a flags enumeration, so the test masks the Open bit rather than
            ' comparing the whole value. A Closed connection, whose value is 0, gives 0 here and
            ' is opened.
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            ' Try with Finally makes the closing step run even when ExecuteNonQuery throws. The
            ' exception still reaches the caller.
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Only a connection that was Closed on entry is closed again, so one the caller
                ' had already opened stays open. For example, a connection that was Closed on
                ' entry is opened by the check above and closed here. One that was Open on entry
                ' is neither opened nor closed.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
