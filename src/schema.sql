-- Tables of the local database desktoprose.mdb, run by Connection.ASConnection when the file is
-- missing. Column order is the order the program reads by index.
create table reg (name text, jobtitle text, email text, randomkey text, phno text, company text, employees text, country text, state text);
create table login2 (username text, Pass text, purpose text, trial yesno default false, country text, startdate text, enddate text, Registered yesno default false, loginstatus yesno default false, licensekey text, [Count] integer, NoofTrialsLeft integer, remember yesno default false, ExpiryDaysLeft integer, jobtitle text, EmailId text, name text);
create table notestable (noteno integer primary key autoincrement, notedat text, notes text, colr text);
create table remindertable (reno integer primary key autoincrement, retitle text, recontent text, reinterval text, soundfiles text, reenabled text, resound text);
create table plantable (planno integer primary key autoincrement, plandate datetime, planstime datetime, plantext text, plannote text);
create table plancolor (decolor text, alcolor text);
insert into plancolor values ('LightCyan', 'AliceBlue');
create table daytab (noteno integer primary key autoincrement, notedate text, notestarttime text, noteendtime text, notetext text, month1 text, perdate text, year1 text, dayw text);
create table timeset (showclock text);
insert into timeset values ('n');
