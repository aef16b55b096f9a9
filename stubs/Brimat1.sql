-- Stand-in for the Bridgemate database template Brimat1.mdb (an Access file the installation puts
-- into "C:\Alles Bridge 2.0\"; the program copies it to Datenbank\<Turnier>.bws). Here it is a
-- SQLite file built from this schema with sqlite3 by start.sh and the tests' setup, read and
-- written through the OleDb stand-in (stubs/OleDb.vb). It holds every table and column that the
-- program's SQL and the typed DataSet Brimat1DataSet use; the declared types give the DataSet's
-- types back (SMALLINT: Short, INTEGER: Integer, BIT: Boolean, DATETIME: Date, TEXT: String).
CREATE TABLE Clients (ID INTEGER, Computer TEXT);
CREATE TABLE [Section] (ID SMALLINT, Letter TEXT, Tables SMALLINT, MissingPair SMALLINT,
    EWMoveBeforePlay SMALLINT);
CREATE TABLE [Tables] ([Section] SMALLINT, [Table] SMALLINT, ComputerID SMALLINT, Status SMALLINT,
    LogOnOff SMALLINT, UpdateFromRound SMALLINT, CurrentRound SMALLINT, CurrentBoard SMALLINT,
    [Group] SMALLINT);
CREATE TABLE RoundData ([Section] SMALLINT, [Table] SMALLINT, Round SMALLINT, NSPair SMALLINT,
    EWPair SMALLINT, LowBoard SMALLINT, HighBoard SMALLINT, CustomBoards TEXT);
CREATE TABLE PlayerNames (ID INTEGER, Name TEXT, StrID TEXT);
CREATE TABLE PlayerNumbers ([Section] SMALLINT, [Table] SMALLINT, Direction TEXT, Number TEXT,
    Name TEXT, Updated BIT DEFAULT 0, TimeLog DATETIME, Processed BIT DEFAULT 0);
CREATE TABLE ReceivedData (ID INTEGER PRIMARY KEY AUTOINCREMENT, [Section] SMALLINT,
    [Table] SMALLINT, Round SMALLINT, Board SMALLINT, PairNS SMALLINT, PairEW SMALLINT,
    Declarer SMALLINT, [NS/EW] TEXT, Contract TEXT, Result TEXT, LeadCard TEXT, Remarks TEXT,
    DateLog DATETIME, TimeLog DATETIME, Processed BIT DEFAULT 0, ExternalUpdate BIT DEFAULT 0,
    Processed1 BIT DEFAULT 0, Processed2 BIT DEFAULT 0, Processed3 BIT DEFAULT 0,
    Processed4 BIT DEFAULT 0, Erased BIT DEFAULT 0);
CREATE TABLE PlayData (ID INTEGER PRIMARY KEY AUTOINCREMENT, [Section] SMALLINT, [Table] SMALLINT,
    Round SMALLINT, Board SMALLINT, Computer SMALLINT, Direction TEXT, Card TEXT, DateLog DATETIME,
    TimeLog DATETIME, Erased BIT DEFAULT 0);
CREATE TABLE Settings ([Section] SMALLINT, ShowResults BIT, ShowOwnResult BIT, RepeatResults BIT,
    MaximumResults SMALLINT, ShowPercentage BIT, GroupSections BIT, ScorePoints SMALLINT,
    EnterResultsMethod SMALLINT, ShowPairNumbers BIT, IntermediateResults BIT,
    AutopoweroffTime SMALLINT, VerificationTime SMALLINT, ShowContract SMALLINT, LeadCard BIT,
    MemberNumbers BIT, MemberNumbersNoBlankEntry BIT, BoardOrderVerification BIT,
    HandRecordValidation BIT, AutoShutDownBPC BIT, BM2PINcode TEXT, BM2ConfirmNP BIT,
    BM2RemainingBoards BIT, BM2NextSeatings BIT, BM2ScoreRecap BIT, BM2AutoShowScoreRecap BIT,
    BM2ScoreCorrection BIT, BM2AutoBoardNumber BIT, BM2FirstBoardManually BIT,
    BM2ResultsOverview SMALLINT, BM2ShowPlayerNames SMALLINT, BM2Ranking SMALLINT,
    BM2GameSummary BIT, BM2SummaryPoints SMALLINT, BM2PairNumberEntry SMALLINT,
    BM2ResetFunctionKey BIT, BM2RecordBidding BIT, BM2RecordPlay BIT, BM2ValidateRecording BIT,
    BM2ShowHands BIT, BM2NumberValidation SMALLINT, BM2NameSource SMALLINT, BM2ViewHandRecord BIT,
    BM2EnterHandRecord BIT, BM2EnterHandRecordWhen SMALLINT, BM2TextBasedNumber BIT);
