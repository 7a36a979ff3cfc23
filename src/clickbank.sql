-- The clickbank database in its plainest working form: the tables that the typed datasets and
-- Form1's SQL describe, and a small sample catalog. The build makes clickbank.mdb (SQLite) from it.
CREATE TABLE categories (Id INTEGER PRIMARY KEY AUTOINCREMENT, category VARCHAR(50), sub_category VARCHAR(50));
CREATE TABLE products (product_id INTEGER PRIMARY KEY AUTOINCREMENT, title VARCHAR(128), description VARCHAR(255), hoplink VARCHAR(255), category_id INTEGER, hits INTEGER);
CREATE TABLE favorites (favid INTEGER PRIMARY KEY AUTOINCREMENT, fav_code INTEGER);
CREATE TABLE hoplinks (nickname VARCHAR(50), url VARCHAR(255));
CREATE TABLE [user] ([user] VARCHAR(50));

INSERT INTO categories (category, sub_category) VALUES ('Business', 'Marketing');
INSERT INTO categories (category, sub_category) VALUES ('Business', 'Home Business');
INSERT INTO categories (category, sub_category) VALUES ('Health', 'Fitness');

INSERT INTO products (title, description, hoplink, category_id, hits) VALUES ('Email Marketing Basics', 'A step by step guide to building a mailing list and writing emails that sell.', 'http://zzzzz.mailguide.hop.clickbank.net', 1, 0);
INSERT INTO products (title, description, hoplink, category_id, hits) VALUES ('Search Traffic Secrets', 'How to bring free search engine Traffic to any web site.', 'http://zzzzz.seotraffic.hop.clickbank.net', 1, 0);
INSERT INTO products (title, description, hoplink, category_id, hits) VALUES ('Work From Home Kit', 'Start a small business from your kitchen table with these checklists.', 'http://zzzzz.homekit.hop.clickbank.net', 2, 0);
INSERT INTO products (title, description, hoplink, category_id, hits) VALUES ('Home Office Setup', 'Tools and habits for a productive home office.', 'http://zzzzz.homeoffice.hop.clickbank.net', 2, 0);
INSERT INTO products (title, description, hoplink, category_id, hits) VALUES ('Ten Minute Workouts', 'Short daily workouts for busy people, no gym needed.', 'http://zzzzz.tenminfit.hop.clickbank.net', 3, 0);
INSERT INTO products (title, description, hoplink, category_id, hits) VALUES ('Healthy Eating Plan', 'A four week meal plan with shopping lists.', 'http://zzzzz.eatplan.hop.clickbank.net', 3, 0);
