-- Wellaro's database for SQLite (the SQL Server stand-in in stubs/SqlClient runs this file
-- when the database file does not exist yet). Month keys are TEXT as the program writes them
-- (year and unpadded month: 202612, 20263); money is NUMERIC (read back as Decimal).

CREATE TABLE Categoria (
    ID INTEGER PRIMARY KEY,
    Category TEXT NOT NULL
);

CREATE TABLE SubCategoria (
    ID INTEGER PRIMARY KEY,
    CATID INTEGER NOT NULL REFERENCES Categoria (ID),
    SubCategory TEXT NOT NULL
);

CREATE TABLE Gastos (
    PID INTEGER PRIMARY KEY AUTOINCREMENT,
    MonthYear TEXT,
    CategoryID INTEGER,
    SubCategoryID INTEGER,
    Fecha TEXT,
    Descripcion TEXT,
    Gasto NUMERIC
);

CREATE TABLE PresupuestoSummary (
    MonthYear TEXT,
    IngresoMensual NUMERIC,
    PresupuestoTotal NUMERIC,
    IngresoRemanente NUMERIC
);

CREATE TABLE PresupuestoDetail (
    MonthYear TEXT,
    CategoriaID INTEGER,
    SubCategoriaID INTEGER,
    Presupuestado NUMERIC
);

CREATE TABLE PresupuestoSummaryCategory (
    MonthYear TEXT,
    CategoryID INTEGER,
    Presupuesto NUMERIC,
    Remanente NUMERIC
);

-- The grid reads these by position: 0 PID, 2 date, 3 category, 4 subcategory, 5 amount, 6 description.
CREATE VIEW vGastosAll AS
SELECT G.PID, G.MonthYear AS añomes, G.Fecha, C.Category AS Categoria,
       S.SubCategory AS SubCategoria, G.Gasto, G.Descripcion
FROM Gastos G
JOIN Categoria C ON C.ID = G.CategoryID
JOIN SubCategoria S ON S.ID = G.SubCategoryID;

CREATE VIEW vGastosTotales AS
SELECT G.MonthYear, C.Category AS Categoria, SUM(G.Gasto) AS TotalGasto
FROM Gastos G
JOIN Categoria C ON C.ID = G.CategoryID
GROUP BY G.MonthYear, C.ID, C.Category;

CREATE VIEW vIngresoPresupGasto AS
SELECT P.MonthYear, P.IngresoMensual AS Ingreso, P.PresupuestoTotal AS Presupuesto,
       IFNULL((SELECT SUM(G.Gasto) FROM Gastos G WHERE G.MonthYear = P.MonthYear), 0.0) AS Gasto
FROM PresupuestoSummary P;

-- The forms take a category's ID as its list position + 1.
INSERT INTO Categoria (ID, Category) VALUES
(1, 'Caridad'), (2, 'Ahorro'), (3, 'Casa'), (4, 'Comida'), (5, 'Utilidades'), (6, 'Transportacion'),
(7, 'Ropa'), (8, 'Salud'), (9, 'Seguro'), (10, 'Tarjeta'), (11, 'Educacion'), (12, 'Personal');

-- IDs 1 to 68 follow the budget screen's fields, category by category.
INSERT INTO SubCategoria (ID, CATID, SubCategory) VALUES
(1, 1, 'Caridad'), (2, 1, 'Diezmo'), (3, 1, 'Otros'),
(4, 2, 'Fondo de Emergencia'), (5, 2, 'Celebracion'), (6, 2, 'Auto'), (7, 2, 'Arreglo Casa'), (8, 2, 'Otro'),
(9, 3, 'Hipoteca 1'), (10, 3, 'Hipoteca 2'), (11, 3, 'Alquiler'), (12, 3, 'Mantenimiento'), (13, 3, 'Muebleria'), (14, 3, 'Otro'),
(15, 4, 'Mercado'), (16, 4, 'Restaurante'), (17, 4, 'Almuerzo'), (18, 4, 'Escuela'), (19, 4, 'Salida'), (20, 4, 'Otro'),
(21, 5, 'Electricidad'), (22, 5, 'Gas'), (23, 5, 'Agua'), (24, 5, 'Celular'), (25, 5, 'Internet/Wifi'), (26, 5, 'Otros'),
(27, 6, 'Gasolina'), (28, 6, 'Mantenimiento'), (29, 6, 'Peaje'), (30, 6, 'Lavado'), (31, 6, 'Taxi'), (32, 6, 'Otro'),
(33, 7, 'Tienda'), (34, 7, 'Internet'), (35, 7, 'Hijos'), (36, 7, 'Trabajo'), (37, 7, 'Escuela'), (38, 7, 'Otros'),
(39, 8, 'Medicamento'), (40, 8, 'Doctor'), (41, 8, 'Laboratorio'), (42, 8, 'Gimnasio'), (43, 8, 'Vitaminas'), (44, 8, 'Otro'),
(45, 9, 'Vida'), (46, 9, 'Salud'), (47, 9, 'Hogar'), (48, 9, 'Auto'), (49, 9, 'Cancer'), (50, 9, 'Otro'),
(51, 10, 'Tarjeta 1'), (52, 10, 'Tarjeta 2'), (53, 10, 'Tarjeta 3'), (54, 10, 'Prestamo 1'), (55, 10, 'Prestamo 2'), (56, 10, 'Otro'),
(57, 11, 'Matricula'), (58, 11, 'Merienda'), (59, 11, 'Libros'), (60, 11, 'Cuido'), (61, 11, 'Viaje'), (62, 11, 'Otro'),
(63, 12, 'Pension'), (64, 12, 'Regalo'), (65, 12, 'Viaje'), (66, 12, 'Misc'), (67, 12, 'Mascota'), (68, 12, 'Otro');
