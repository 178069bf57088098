FILE DATI JALBEBEX
----------------------
[NomeFileDati]
JALBEBEX - [Dati.bro]
[NomeDrivePCMCIA]
E:\
[AbVisualInterno]
True
[NomeVisualEsterno]
notepad.exe
1200
50
0
0
0
 1 
40
30
10
25
15
30
100
 1 
10
0
0
0
0
5
20
 1 
0
0
0
0
0
0
50
 2 
38
45
36
30
40
0
70
1
2
0.5
0.5
1
6
8
5
3
15
0.02
0.03
0
0
0
 1 
44
0
0
0
10
30
60
 1 
40
30
20
5
15
30
90
1
Dato 1
0
Dato 2
0
Dato 3
0
Dato 4
0
Dato 5
0
Dato 6
0
Dato 7
0
Dato 8
0
Dato 9
0
Dato 10
0
Dato 11
0.5
Dato 12
0
Dato 13
0
Dato 14
0
Dato 15
0
Dato 16
0
Dato 17
0
Dato 18
0
Dato 19
2
Dato 20
2
Dato 21
0
Dato 22
0
Dato 23
0
Dato 24
0
Dato 25
0
Dato 26
0
Dato 27
0
Dato 28
0
Dato 29
0
Dato 30
0
Dato 31
0
Dato 32
0
Dato 33
0
Dato 34
0
Dato 35
0
Dato 36
0
