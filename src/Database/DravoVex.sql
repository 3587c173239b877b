-- The DravoVex database: the tables and columns that the client reads and writes.
-- Members: Login, Welcome, Options and ForgotPassword; SecureMessages: GetSecureMessages'
-- SecureMessagesTableAdapter (SendMessage, SendHistory).

CREATE TABLE Members (
    Email nvarchar(50) NOT NULL PRIMARY KEY,
    passwrd nvarchar(50) NOT NULL,
    PlanType nvarchar(50) NOT NULL,
    SecureID nvarchar(50) NOT NULL,
    ReportingServer nvarchar(50) NOT NULL,
    Active int NOT NULL
);

CREATE TABLE SecureMessages (
    ID int IDENTITY(1,1) NOT NULL PRIMARY KEY,
    SecureMessageID nvarchar(50) NULL,
    SecureID nvarchar(50) NULL,
    FromEmail nvarchar(50) NULL,
    ToEmail nvarchar(max) NULL,
    Subject nvarchar(max) NULL,
    Message nvarchar(max) NULL,
    Password nvarchar(50) NULL,
    IncludePassword int NULL,
    ReturnReceipt int NULL,
    DeleteAfterReading int NULL,
    DateSent date NULL,
    Active int NULL,
    Received int NULL,
    NoDownloads int NULL,
    Ads int NULL,
    Server nvarchar(50) NULL
);
