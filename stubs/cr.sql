-- The recruiting database (stand-in for SQL Server, shared by the web service stand-in): only
-- the columns that the programs and the stand-in read and write. Text compares without case, as
-- SQL Server's default collation does.
create table applicant (
  applnum integer primary key autoincrement, appdate text, status text collate nocase, statusdate text,
  firstname text collate nocase, middlename text collate nocase, lastname text collate nocase,
  homestreet1 text collate nocase, homestreet2 text collate nocase, homecity text collate nocase,
  homestate text collate nocase, homezip text, homecountry text collate nocase, homephone text, workphone text,
  workext text, email text collate nocase, workemail text collate nocase, primaryemail text collate nocase,
  primaryphone text collate nocase, cellphone text, hispanic text, ethnic text, gender text, ssn text,
  resume text, coverletter text, sslogin text collate nocase, pin text, referralsource text collate nocase,
  req text collate nocase);
create table applicantabra (applnum integer, empno text collate nocase, companycode text collate nocase);
create table apphistory (
  applnum integer, statuscode text collate nocase, histdate text, reqcode text collate nocase, histtype text,
  prettyhistory text, changedby text collate nocase, changedate text, changetime text);
create table codetables (
  code text collate nocase, descr text collate nocase, wtable text collate nocase, changedby text collate nocase,
  changedate text, changetime text, inactive text collate nocase);
