Option Strict Off
Option Explicit On

Partial Public Class Brimat1DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SettingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EnterResultsMethod() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.EnterResultsMethodColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte EnterResultsMethod in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.EnterResultsMethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowPairNumbers() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.ShowPairNumbersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ShowPairNumbers in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.ShowPairNumbersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IntermediateResults() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.IntermediateResultsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IntermediateResults in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.IntermediateResultsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutopoweroffTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.AutopoweroffTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AutopoweroffTime in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.AutopoweroffTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VerificationTime() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.VerificationTimeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VerificationTime in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.VerificationTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ShowContract() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.ShowContractColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ShowContract in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.ShowContractColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LeadCard() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.LeadCardColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LeadCard in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.LeadCardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MemberNumbers() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.MemberNumbersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MemberNumbers in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.MemberNumbersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MemberNumbersNoBlankEntry() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.MemberNumbersNoBlankEntryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MemberNumbersNoBlankEntry in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.MemberNumbersNoBlankEntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BoardOrderVerification() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BoardOrderVerificationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BoardOrderVerification in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BoardOrderVerificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HandRecordValidation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.HandRecordValidationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HandRecordValidation in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.HandRecordValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoShutDownBPC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.AutoShutDownBPCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AutoShutDownBPC in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.AutoShutDownBPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2PINcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2PINcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2PINcode in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2PINcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2ConfirmNP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2ConfirmNPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2ConfirmNP in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2ConfirmNPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2RemainingBoards() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2RemainingBoardsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2RemainingBoards in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2RemainingBoardsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2NextSeatings() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2NextSeatingsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2NextSeatings in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2NextSeatingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2ScoreRecap() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2ScoreRecapColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2ScoreRecap in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2ScoreRecapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2AutoShowScoreRecap() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2AutoShowScoreRecapColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2AutoShowScoreRecap in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2AutoShowScoreRecapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2ScoreCorrection() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2ScoreCorrectionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2ScoreCorrection in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2ScoreCorrectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2AutoBoardNumber() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2AutoBoardNumberColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2AutoBoardNumber in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2AutoBoardNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2FirstBoardManually() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2FirstBoardManuallyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2FirstBoardManually in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2FirstBoardManuallyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2ResultsOverview() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2ResultsOverviewColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2ResultsOverview in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2ResultsOverviewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2ShowPlayerNames() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2ShowPlayerNamesColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2ShowPlayerNames in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2ShowPlayerNamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2Ranking() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2RankingColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2Ranking in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2RankingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2GameSummary() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2GameSummaryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2GameSummary in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2GameSummaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2SummaryPoints() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2SummaryPointsColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2SummaryPoints in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2SummaryPointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2PairNumberEntry() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2PairNumberEntryColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2PairNumberEntry in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2PairNumberEntryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2ResetFunctionKey() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2ResetFunctionKeyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2ResetFunctionKey in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2ResetFunctionKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2RecordBidding() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2RecordBiddingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2RecordBidding in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2RecordBiddingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2RecordPlay() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2RecordPlayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2RecordPlay in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2RecordPlayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2ValidateRecording() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2ValidateRecordingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2ValidateRecording in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2ValidateRecordingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2ShowHands() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2ShowHandsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2ShowHands in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2ShowHandsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2NumberValidation() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2NumberValidationColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2NumberValidation in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2NumberValidationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2NameSource() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2NameSourceColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2NameSource in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2NameSourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2ViewHandRecord() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2ViewHandRecordColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2ViewHandRecord in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2ViewHandRecordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2EnterHandRecord() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2EnterHandRecordColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2EnterHandRecord in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2EnterHandRecordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BM2EnterHandRecordWhen() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSettings.BM2EnterHandRecordWhenColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BM2EnterHandRecordWhen in Tabelle Settings ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSettings.BM2EnterHandRecordWhenColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
