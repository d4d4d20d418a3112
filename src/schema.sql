-- Creates an empty rentaPRL database; the data layer runs it when the database file is new.
CREATE TABLE Empresas (IdEmpresa INTEGER PRIMARY KEY AUTOINCREMENT, Nombre TEXT, CIF TEXT, Acticidad TEXT, [Centro de Trabajo] TEXT, Población TEXT);
CREATE TABLE puestos (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdEmpresa INTEGER, Puesto TEXT);
CREATE TABLE principal (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdEmpresa INTEGER, Empresa TEXT, IdPuesto INTEGER, Puesto TEXT,
    IdRiesgo INTEGER, Riesgo TEXT, IdNivelRiesgo INTEGER, NivelRiesgo TEXT, IdMedida INTEGER, Medida TEXT, Coste NUMERIC,
    IdIndicador INTEGER, Indicador TEXT, CosteUnitario DOUBLE, Formula TEXT, Frecuencia TEXT, Responsable TEXT, Fecha DATETIME,
    Total DOUBLE, CosteIndicadorTotal DOUBLE);
CREATE TABLE Historico (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdPrincipal INTEGER, Valor DOUBLE, Fecha DATETIME, IdEmpresa INTEGER,
    IdMedida INTEGER, IdPuesto INTEGER, IdRiesgo INTEGER, IdIndicador INTEGER, IdNivelRiesgo INTEGER);
CREATE TABLE Gastos (Id INTEGER PRIMARY KEY AUTOINCREMENT, IdEmpresa INTEGER, [Grupo de coste] TEXT, Concepto TEXT,
    [Personas implicadas] INTEGER, [Horas/Persona] NUMERIC, [Coste/Hora] NUMERIC, [Coste Total] NUMERIC);
CREATE TABLE GastosDisponibles (Id INTEGER PRIMARY KEY AUTOINCREMENT, Gasto TEXT);
CREATE TABLE GrupoDeCoste (Id INTEGER PRIMARY KEY AUTOINCREMENT, Grupo TEXT);
CREATE TABLE Indicadores (Id INTEGER PRIMARY KEY AUTOINCREMENT, Indicador TEXT, CosteUnitario DOUBLE);
CREATE TABLE MedidasPRL (Id INTEGER PRIMARY KEY AUTOINCREMENT, MedidaPRL TEXT);
CREATE TABLE NivelDeRiesgo (Id INTEGER PRIMARY KEY AUTOINCREMENT, [Nivel de Riesgo] TEXT);
CREATE TABLE Formulas (Id INTEGER PRIMARY KEY AUTOINCREMENT, Formula TEXT);
CREATE TABLE Frecuencia (Id INTEGER PRIMARY KEY AUTOINCREMENT, Frecuencia TEXT);
CREATE TABLE Riesgos (Id INTEGER PRIMARY KEY AUTOINCREMENT, Riesgo TEXT);
CREATE TABLE Responsable (Id INTEGER PRIMARY KEY AUTOINCREMENT, Responsable TEXT);
-- Nothing in the program adds risk levels, so the levels ship with the database.
INSERT INTO NivelDeRiesgo ([Nivel de Riesgo]) VALUES ('Trivial'), ('Tolerable'), ('Moderado'), ('Importante'), ('Intolerable');
