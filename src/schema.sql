-- Tables of the program's database (Eventos.accdb). The build makes the blank database from this file.
CREATE TABLE Clientes (
    [Id Cliente] INTEGER PRIMARY KEY,
    Apellido TEXT,
    Nombre TEXT,
    Documento TEXT,
    Direccion TEXT,
    [Telefono Fijo] TEXT,
    Celular TEXT,
    Email TEXT
);
CREATE TABLE Eventos (
    [Id Evento] INTEGER PRIMARY KEY,
    [Id Cliente] INTEGER,
    [Fecha Evento] DATETIME,
    [Hora Evento] DATETIME,
    [Tipo Evento] TEXT,
    Estado TEXT,
    [Fecha Acuerdo] DATETIME,
    [Fecha Congelamiento] DATETIME,
    [Fecha Vencimiento] DATETIME,
    Mayores INTEGER,
    [Precio Mayores] CURRENCY,
    Menores INTEGER,
    [Precio Menores] CURRENCY,
    Brindis INTEGER,
    [Precio Brindis] CURRENCY,
    Impuestos INTEGER,
    [Precio Impuestos] CURRENCY,
    [Precio Total Personas] CURRENCY,
    [Precio Salon] CURRENCY,
    [Item Otros] TEXT,
    [Precio Otros] CURRENCY,
    [Item Otros 2] TEXT,
    [Precio Otros 2] CURRENCY,
    [Item Otros 3] TEXT,
    [Precio Otros 3] CURRENCY,
    [Item Otros 4] TEXT,
    [Precio Otros 4] CURRENCY,
    [Item Otros 5] TEXT,
    [Precio Otros 5] CURRENCY,
    Total CURRENCY,
    Saldo CURRENCY,
    Nota TEXT
);
CREATE TABLE Pagos (
    [Id Pago] INTEGER PRIMARY KEY,
    [Id Evento] INTEGER,
    [Fecha Pago] DATETIME,
    [Saldo Anterior] CURRENCY,
    Pago CURRENCY,
    Saldo CURRENCY
);
