-- Vallerix database (vallerix_db): tables, views and the first account, in T-SQL.
-- Here it is run on a new database file by the SQL Server stand-in (stubs/SqlServerStub), one
-- statement at a time, split at the semicolons.
-- user_name in the views is the person's name: prefix_name + first_name + ' ' + last_name.

CREATE TABLE [user] (
    user_id     nvarchar(20) NOT NULL PRIMARY KEY,
    prefix_name nvarchar(10) NULL,
    first_name  nvarchar(50) NULL,
    last_name   nvarchar(50) NULL,
    id_card     nvarchar(13) NULL,
    username    nvarchar(20) NULL,
    password    nvarchar(20) NULL,
    address     ntext NULL,
    insert_date datetime NULL,
    update_date datetime NULL,
    user_type   nvarchar(5) NULL
);

CREATE TABLE customer (
    cus_id      int NOT NULL PRIMARY KEY,
    cus_name    nvarchar(50) NULL,
    cus_address ntext NULL,
    cus_tel     nvarchar(10) NULL,
    insert_date datetime NULL,
    update_date datetime NULL
);

CREATE TABLE producttype (
    prodt_id   int NOT NULL PRIMARY KEY,
    prodt_name nvarchar(50) NULL
);

CREATE TABLE product (
    prod_id     int NOT NULL PRIMARY KEY,
    prodt_id    int NULL,
    prod_name   nvarchar(50) NULL,
    prod_price  float NULL,
    prod_cost   float NULL,
    prod_unit   nvarchar(20) NULL,
    prod_spec   nvarchar(255) NULL,
    insert_date datetime NULL,
    update_date datetime NULL
);

CREATE TABLE orders (
    order_id   nvarchar(12) NOT NULL PRIMARY KEY,
    order_date datetime NULL,
    user_id    nvarchar(20) NULL,
    cus_id     int NULL,
    prodt_id   int NULL,
    bill_id    nvarchar(12) NULL
);

CREATE TABLE orders_detail (
    order_id        nvarchar(12) NOT NULL,
    order_item      int NOT NULL,
    prod_id         int NULL,
    order_amount    decimal(18,2) NULL,
    order_unitprice decimal(18,2) NULL,
    order_price     decimal(18,2) NULL,
    CONSTRAINT PK_orders_detail PRIMARY KEY (order_id, order_item)
);

CREATE TABLE bill (
    bill_id    nvarchar(12) NOT NULL PRIMARY KEY,
    bill_date  datetime NULL,
    user_id    nvarchar(20) NULL,
    cus_id     int NULL,
    prodt_id   int NULL,
    bill_start date NULL,
    bill_end   date NULL
);

CREATE VIEW vuser AS
SELECT u.user_id, u.prefix_name, u.first_name, u.last_name, u.id_card, u.username, u.password,
       u.address, u.insert_date, u.update_date, u.user_type,
       u.prefix_name + u.first_name + ' ' + u.last_name AS user_name
FROM [user] u;

CREATE VIEW vproduct AS
SELECT p.prod_id, p.prodt_id, t.prodt_name, p.prod_name, p.prod_price, p.prod_cost, p.prod_unit,
       p.prod_spec, p.insert_date, p.update_date
FROM product p
LEFT JOIN producttype t ON t.prodt_id = p.prodt_id;

-- One row for each order, with the sums over its lines; sum_order_cost is amount x the product's cost.
CREATE VIEW vorders AS
SELECT o.order_id, o.cus_id, c.cus_name, c.cus_address, c.cus_tel, o.user_id,
       u.prefix_name + u.first_name + ' ' + u.last_name AS user_name,
       o.order_date,
       ISNULL((SELECT SUM(d.order_amount) FROM orders_detail d WHERE d.order_id = o.order_id), 0) AS sum_order_amount,
       ISNULL((SELECT SUM(d.order_price) FROM orders_detail d WHERE d.order_id = o.order_id), 0) AS sum_order_price,
       o.prodt_id, t.prodt_name, o.bill_id,
       ISNULL((SELECT SUM(d.order_amount * p.prod_cost) FROM orders_detail d
               LEFT JOIN product p ON p.prod_id = d.prod_id
               WHERE d.order_id = o.order_id), 0) AS sum_order_cost
FROM orders o
LEFT JOIN customer c ON c.cus_id = o.cus_id
LEFT JOIN [user] u ON u.user_id = o.user_id
LEFT JOIN producttype t ON t.prodt_id = o.prodt_id;

CREATE VIEW vorders_detail AS
SELECT d.order_id, d.order_item, d.prod_id, p.prod_name, d.order_amount, p.prod_unit,
       d.order_unitprice, d.order_price, p.prod_cost,
       o.cus_id, c.cus_name, c.cus_address, c.cus_tel, o.order_date, o.prodt_id, t.prodt_name,
       o.user_id, u.prefix_name + u.first_name + ' ' + u.last_name AS user_name
FROM orders_detail d
LEFT JOIN product p ON p.prod_id = d.prod_id
LEFT JOIN orders o ON o.order_id = d.order_id
LEFT JOIN customer c ON c.cus_id = o.cus_id
LEFT JOIN producttype t ON t.prodt_id = o.prodt_id
LEFT JOIN [user] u ON u.user_id = o.user_id;

-- One row for each receipt; its sums run over the orders linked to it (orders.bill_id), 0 when none.
CREATE VIEW vbill AS
SELECT b.bill_id, b.cus_id, c.cus_name, c.cus_address, c.cus_tel, b.user_id,
       u.prefix_name + u.first_name + ' ' + u.last_name AS user_name, u.user_type,
       b.bill_date, b.prodt_id, t.prodt_name, b.bill_start, b.bill_end,
       ISNULL((SELECT SUM(d.order_price) FROM orders o
               JOIN orders_detail d ON d.order_id = o.order_id
               WHERE o.bill_id = b.bill_id), 0) AS sum_bill_price,
       ISNULL((SELECT SUM(d.order_amount * p.prod_cost) FROM orders o
               JOIN orders_detail d ON d.order_id = o.order_id
               LEFT JOIN product p ON p.prod_id = d.prod_id
               WHERE o.bill_id = b.bill_id), 0) AS sum_bill_cost
FROM bill b
LEFT JOIN customer c ON c.cus_id = b.cus_id
LEFT JOIN [user] u ON u.user_id = b.user_id
LEFT JOIN producttype t ON t.prodt_id = b.prodt_id;

-- The first account, so that the first login is possible.
INSERT INTO [user] (user_id, prefix_name, first_name, last_name, username, password, insert_date, user_type)
VALUES ('U0001', N'คุณ', N'ผู้ดูแล', N'ระบบ', 'admin', 'admin1234', GETDATE(), 'admin');
