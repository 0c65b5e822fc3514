-- Schema of DB\Capstone.mdb. The OleDb stand-in runs this script when the database file is missing.
CREATE TABLE tblUsers (UID INTEGER PRIMARY KEY AUTOINCREMENT, UserName TEXT, Password TEXT, FName TEXT, LName TEXT);
CREATE TABLE tblAccounts (AccountNumber INTEGER PRIMARY KEY, UID INTEGER, AccountName TEXT, AccountType TEXT, Location TEXT, CreationDate DATETIME, IntrestRate DOUBLE, WithdrawalFee CURRENCY, Hidden YESNO);
CREATE TABLE tblTransactions (TransactionNumber INTEGER PRIMARY KEY AUTOINCREMENT, AccountNumber INTEGER, CheckNumber TEXT, TransactionType TEXT, TransactionAmount CURRENCY, TransactionDate DATETIME, Description TEXT, IsCleared YESNO DEFAULT TRUE, Category TEXT);
CREATE TABLE tblMonthlyTransactions (TID INTEGER PRIMARY KEY AUTOINCREMENT, AccountNumber INTEGER, TransactionName TEXT, TransactionAmount CURRENCY, TransactionType TEXT);
-- A renumbered account keeps its transactions and monthly transactions.
CREATE TRIGGER trgAccountNumber AFTER UPDATE OF AccountNumber ON tblAccounts BEGIN
    UPDATE tblTransactions SET AccountNumber = NEW.AccountNumber WHERE AccountNumber = OLD.AccountNumber;
    UPDATE tblMonthlyTransactions SET AccountNumber = NEW.AccountNumber WHERE AccountNumber = OLD.AccountNumber;
END;
