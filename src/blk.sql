-- Tables of blk.fdb, as the forms read and write them, with the rows a new shop starts with.

CREATE TABLE departamentos (
    departamento varchar(60)
);

CREATE TABLE productos (
    clave        varchar(50),
    descripcion  varchar(200),
    departamento varchar(60),
    inventario   varchar(2),
    costo        numeric(12,2),
    precio       numeric(12,2),
    existencias  numeric(12,2),
    impuesto     numeric(6,4) DEFAULT 0,
    d_impuesto   numeric(12,2) DEFAULT 0,
    mayoreo      numeric(12,2),
    menudeo      numeric(12,2),
    minimo       numeric(12,2),
    tipo         varchar(20)
);

-- The lines of the ticket being rung up; ordenar numbers them as they are added.
CREATE TABLE ventatemporal (
    ordenar    serial,
    clave      varchar(50),
    nombre     varchar(200),
    cantidad   numeric(12,2),
    precio     numeric(12,2),
    total      numeric(12,2),
    iva        numeric(12,2),
    ticket     integer,
    subtotal   numeric(12,2),
    impuesto   numeric(6,4),
    caja       varchar(30),
    comentario varchar(200)
);

-- One row per line sold; the lines of one sale share nnota.
CREATE TABLE salidas (
    nnota    integer,
    fecha    date,
    hora     varchar(20),
    usuario  varchar(60),
    clave    varchar(50),
    nombre   varchar(200),
    familia  varchar(60),
    precio   numeric(12,2),
    total    numeric(12,2),
    costo    numeric(12,2),
    cantidad numeric(12,2),
    subtotal numeric(12,2),
    cambio   numeric(12,2),
    pago     numeric(12,2),
    tventa   varchar(20),
    caja     varchar(30)
);

-- The shop and its receipt: impresora '- No imprimir ticket -' prints none, logot is the
-- receipt's logo picture.
CREATE TABLE negocio (
    moneda          varchar(5),
    no_ticket       integer,
    impresora       varchar(100),
    logot           bytea,
    max_descripcion integer,
    ancho           integer,
    tfuente         integer,
    ticket1 varchar(60),
    ticket2 varchar(60),
    ticket3 varchar(60),
    ticket4 varchar(60),
    ticket5 varchar(60),
    ticket6 varchar(60),
    ticket7 varchar(60)
);

-- puerto is the serial port of the scale.
CREATE TABLE config (
    puerto varchar(20)
);

INSERT INTO negocio VALUES ('$', 1, '- No imprimir ticket -',
    decode('89504e470d0a1a0a0000000d4948445200000010000000100802000000909168360000001449444154789c63f84f226018d530aa61f86a0000afadfd1fbd3c47f10000000049454e44ae426082', 'hex'),
    20, 40, 9, 'MI TIENDA', 'Domicilio', 'Ciudad', 'Tel.', 'Gracias por su compra', '', '');

INSERT INTO config VALUES ('COM1');
