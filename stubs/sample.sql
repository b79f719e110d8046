-- Sample rows that stand in for the school's data, loaded by the README's start command into the
-- mt.dat beside the exe (it replaces the rows there). Exam dates: partial 1 is today.
DELETE FROM Alumnos;
DELETE FROM [Maestros I Semestre];
DELETE FROM [Maestros III Semestre];
DELETE FROM [Maestros V Semestre];
DELETE FROM Asistencias;
INSERT INTO Alumnos (Numero, Matricula, [Nombre del Alumno], Generacion, Semestre, Grupo, Turno) VALUES
 ('1', '17001', 'ALVAREZ RIOS MARIA', '2026-2029', 'I SEMESTRE', '1A', 'MATUTINO'),
 ('2', '17002', 'BELTRAN SOSA JUAN', '2026-2029', 'I SEMESTRE', '1A', 'MATUTINO'),
 ('3', '17003', 'CRUZ MORA ELENA', '2026-2029', 'I SEMESTRE', '1A', 'MATUTINO'),
 ('4', '16001', 'DIAZ LARA PEDRO', '2025-2028', 'III SEMESTRE', 'ADMINISTRACION III', 'MATUTINO'),
 ('5', '16002', 'ESTRADA VEGA ROSA', '2025-2028', 'III SEMESTRE', 'ADMINISTRACION III', 'MATUTINO'),
 ('6', '15001', 'FLORES GIL CARLOS', '2024-2027', 'V SEMESTRE', 'NAVEGACION V', 'MATUTINO'),
 ('7', '15002', 'GOMEZ PAZ LUCIA', '2024-2027', 'V SEMESTRE', 'NAVEGACION V', 'MATUTINO');
INSERT INTO [Maestros I Semestre] (Numero, Matricula, [Nombre del Alumno], Semestre, Grupo, Maestro, Materia, Turno) VALUES
 ('1', '17001', 'ALVAREZ RIOS MARIA', 'I SEMESTRE', '1A', 'ANA LOPEZ', 'MATEMATICAS I', 'MATUTINO'),
 ('2', '17002', 'BELTRAN SOSA JUAN', 'I SEMESTRE', '1A', 'ANA LOPEZ', 'MATEMATICAS I', 'MATUTINO'),
 ('3', '17003', 'CRUZ MORA ELENA', 'I SEMESTRE', '1A', 'ANA LOPEZ', 'MATEMATICAS I', 'MATUTINO'),
 ('4', '17001', 'ALVAREZ RIOS MARIA', 'I SEMESTRE', '1A', 'LUIS PEREZ', 'QUIMICA I', 'MATUTINO'),
 ('5', '17002', 'BELTRAN SOSA JUAN', 'I SEMESTRE', '1A', 'LUIS PEREZ', 'QUIMICA I', 'MATUTINO'),
 ('6', '17003', 'CRUZ MORA ELENA', 'I SEMESTRE', '1A', 'LUIS PEREZ', 'QUIMICA I', 'MATUTINO');
INSERT INTO [Maestros III Semestre] (Numero, Matricula, [Nombre del Alumno], Semestre, Grupo, Maestro, Materia, Turno) VALUES
 ('1', '16001', 'DIAZ LARA PEDRO', 'III SEMESTRE', 'ADMINISTRACION III', 'SARA NUNEZ', 'CONTABILIDAD', 'MATUTINO'),
 ('2', '16002', 'ESTRADA VEGA ROSA', 'III SEMESTRE', 'ADMINISTRACION III', 'SARA NUNEZ', 'CONTABILIDAD', 'MATUTINO');
INSERT INTO [Maestros V Semestre] (Numero, Matricula, [Nombre del Alumno], Semestre, Grupo, Maestro, Materia, Turno) VALUES
 ('1', '15001', 'FLORES GIL CARLOS', 'V SEMESTRE', 'NAVEGACION V', 'RAUL ORTIZ', 'NAVEGACION COSTERA', 'MATUTINO'),
 ('2', '15002', 'GOMEZ PAZ LUCIA', 'V SEMESTRE', 'NAVEGACION V', 'RAUL ORTIZ', 'NAVEGACION COSTERA', 'MATUTINO');
INSERT INTO Asistencias (Grupo, Maestro, Materia, ASISTENCIA1, ASISTENCIA2, ASISTENCIA3, [Contraseña], Folio) VALUES
 ('1A', 'ANA LOPEZ', 'MATEMATICAS I', '0', '0', '0', 'ana1', '1'),
 ('1A', 'LUIS PEREZ', 'QUIMICA I', '0', '0', '0', 'luis1', '2'),
 ('ADMINISTRACION III', 'SARA NUNEZ', 'CONTABILIDAD', '0', '0', '0', 'sara3', '3'),
 ('NAVEGACION V', 'RAUL ORTIZ', 'NAVEGACION COSTERA', '0', '0', '0', 'raul5', '4');
UPDATE [Fecha Parciales] SET [Fecha Parcial 1] = strftime('%d/%m/%Y', 'now', 'localtime'), [Fecha Parcial 2] = strftime('%d/%m/%Y', 'now', 'localtime', '+30 days'), [Fecha Parcial 3] = strftime('%d/%m/%Y', 'now', 'localtime', '+60 days') WHERE Num = '1';
