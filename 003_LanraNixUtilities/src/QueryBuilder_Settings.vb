' Holds SQL script builders for the FormAlignment table. Each function returns one fixed script
' whose rows pair an Id with a semicolon-separated measure: a form code followed by three zero
' offsets labelled Line, Column and Line. CreateAlignmentList seeds the full list of forms.
' Create1099NecAlignment inserts only the 1099-NEC row. Neither function takes input or touches a
' connection, so running the text is left to the caller.
Partial Public Class QueryBuilder

  '*******************************************************************************************************
	'*******************************************************************************************************
	'******************************************************************************************************

	Public Shared Function CreateAlignmentList() As String
		' Every INSERT sits between BEGIN TRANSACTION and COMMIT, so an executor that runs the
		' whole script applies all 34 rows as one unit. The Ids run 1 through 34 with no gaps, and
		' the row order here is the Id order. The last entry, Id 34 for 1099-NEC, is the same row
		' that Create1099NecAlignment writes. The leading whitespace on each line is part of the
		' literal and is passed on to the database.
		Return "BEGIN TRANSACTION;
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (1,'1096;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (2,'1098;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (3,'1098-E;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (4,'1098-T;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (5,'1099-A;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (6,'1099-B;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (7,'1099-C;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (8,'1099-CAP;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (9,'1099-DIV;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (10,'1099-G;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (11,'1099-INT;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (12,'1099-LTC;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (13,'1099-MISC;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (14,'1099-OID;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (15,'1099-PATR;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (16,'1099-Q;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (17,'1099-R;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (18,'1099-S;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (19,'1099-SA;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (20,'3921;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (21,'3922;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (22,'5498;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (23,'5498-ESA;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (24,'5498-SA;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (25,'W-2;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (26,'W-2C;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (27,'W-2G;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (28,'W-3;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (29,'W-3C;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (30,'1095-B;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (31,'1095-C;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (32,'1094-B;0.00 Line;0.00 Column;0.00 Line');
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (33,'1094-C;0.00 Line;0.00 Column;0.00 Line');
			        INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (34,'1099-NEC;0.00 Line;0.00 Column;0.00 Line');
                    COMMIT;"
	End Function

	''' <summary>
	''' Produces the same Id 34 row, with the same measure text, that ends CreateAlignmentList.
	''' Whether running both scripts against one table succeeds depends on how the FormAlignment
	''' schema treats a repeated Id.
	''' </summary>
	Public Shared Function Create1099NecAlignment() As String
		' The single insert is still wrapped in its own transaction, so the script has the same
		' shape as the full list and can go through the same execution path.
		Return "BEGIN TRANSACTION;
                    INSERT INTO FormAlignment (Id, AlignmentMeasure) VALUES (34,'1099-NEC;0.00 Line;0.00 Column;0.00 Line');
                    COMMIT;"
	End Function

	'*******************************************************************************************************
	'*******************************************************************************************************
	'*******************************************************************************************************

End Class
