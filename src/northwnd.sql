-- The Categories table of the NORTHWND database, for PostgreSQL (standing in for SQL Server Express).
DROP TABLE IF EXISTS Categories;
CREATE TABLE Categories (
    CategoryID serial PRIMARY KEY,
    CategoryName varchar(15) NOT NULL,
    Description text
);
INSERT INTO Categories (CategoryName, Description) VALUES
    ('Beverages', 'Soft drinks, coffees, teas, beers, and ales'),
    ('Condiments', 'Sweet and savory sauces, relishes, spreads, and seasonings'),
    ('Confections', 'Desserts, candies, and sweet breads'),
    ('Dairy Products', 'Cheeses'),
    ('Grains/Cereals', 'Breads, crackers, pasta, and cereal'),
    ('Meat/Poultry', 'Prepared meats'),
    ('Produce', 'Dried fruit and bean curd'),
    ('Seafood', 'Seaweed and fish');
