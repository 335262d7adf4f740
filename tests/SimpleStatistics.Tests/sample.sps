DATA LIST LIST /score (F8.2) city (F1.0) pet (A5).
BEGIN DATA
1 2 cat
2 2 dog
3 2 cat
4 2 dog
5 1 cat
6 1 dog
7 1 cat
8 3 dog
9 3 cat
10 4 dog
. . cat
END DATA.
VARIABLE LABELS score 'Test score'.
VALUE LABELS city 1 'Oslo' 2 'Rome' 3 'Lima' 4 'Kiev'.
VARIABLE LEVEL score (SCALE) city (ORDINAL) pet (NOMINAL).
SAVE OUTFILE='sample.sav'.
