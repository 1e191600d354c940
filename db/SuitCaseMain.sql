CREATE TABLE IF NOT EXISTS Invoice (
  CustomerNo VARCHAR(20),
  InvoiceNo INT,
  InvDate DATETIME NULL,
  PNRNo VARCHAR(6),
  OrderNo INT,
  Type VARCHAR(20),
  PayDay DATETIME NULL,
  Amount DOUBLE,
  Total DOUBLE,
  Eticket VARCHAR(20)
);
