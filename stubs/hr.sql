-- The HR database (stand-in for SQL Server): only the columns that the programs read.
-- Text compares without case, as SQL Server's default collation does.
create table hrpersnl (
  p_empno text collate nocase, p_company text collate nocase, p_fname text collate nocase, p_lname text collate nocase,
  p_active text collate nocase, p_termdate text, p_busphone text, p_busext text, p_hstreet1 text collate nocase,
  p_hstreet2 text collate nocase, p_hcity text collate nocase, p_hstate text collate nocase, p_hzip text, p_hphone text);
create table hrtables (
  ftable text collate nocase, code text collate nocase, fdesc text collate nocase, company text collate nocase,
  frule text collate nocase, c1 text collate nocase);
create table hrjobs (j_jobcode text collate nocase, j_company text collate nocase, j_empstat text collate nocase);
