-- Output database (APEXOutput.mdb): empty. frmApexOutput copies it into the scenario and makes the
-- tables sub and rch there with SELECT ... INTO from the first output file of each kind, which
-- fails if the table is already there. The statements below only give the file its header.
CREATE TABLE empty_placeholder (x INTEGER);
DROP TABLE empty_placeholder;
