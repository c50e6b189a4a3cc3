-- chsort_member.accdb: the member's licence and job sheet settings, one row, read and written by the
-- main window's licence check (CheckFirstTime).
CREATE TABLE chsort_member (
    memberno TEXT, paymentstatus TEXT, chinhaccount TEXT, chinhaccount1 TEXT,
    jobno TEXT, jobno1 TEXT, jobno4 TEXT, jobno7 TEXT,
    jobperiod TEXT, jobperiod4 TEXT, jobperiod7 TEXT,
    jobperiodweek TEXT, jobperiodweek4 TEXT, jobperiodweek5 TEXT, jobperiodweek7 TEXT,
    checkjob TEXT, checkjob3 TEXT, checkjob4 TEXT,
    jobheaderno1 TEXT, jobheaderno2 TEXT, jobheaderno3 TEXT,
    jobheader1 TEXT, jobheader2 TEXT, jobheader3 TEXT, jobcode TEXT,
    password TEXT, address TEXT, district TEXT, city_state TEXT,
    time TEXT, date TEXT, chosen TEXT, date2 TEXT, time2 TEXT, totaldate TEXT,
    syscode TEXT, email TEXT, server TEXT,
    extrafield1 TEXT, extrafield2 TEXT, extrafield3 TEXT, extrafield4 TEXT, extrafield5 TEXT, extrafield6 TEXT,
    footphone_us TEXT, chosen_new TEXT, logo TEXT
);
INSERT INTO chsort_member (memberno) VALUES (NULL);
