create table breeding (breeding_id integer primary key, cow_id integer, bull_id integer, breeding_date text);
create table milking (milking_id integer primary key, cow_id integer, milking_date text, litres real);
create table purchase (purchase_id integer primary key, cow_id integer, purchase_date text, price real);
