-- The database of the program: the tables and columns that it reads.

CREATE TABLE users (
    username text PRIMARY KEY,
    name text NOT NULL,
    active boolean NOT NULL DEFAULT true
);

CREATE TABLE settings (
    name text PRIMARY KEY,
    value text NOT NULL
);

CREATE TABLE log (
    id bigserial PRIMARY KEY,
    logged_at timestamp NOT NULL,
    username text,
    message text NOT NULL,
    source text
);

CREATE TABLE suppliers (
    id uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    name text NOT NULL
);

CREATE TABLE supplier_accreditations (
    id uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    supplier_id uuid NOT NULL REFERENCES suppliers,
    accreditation text NOT NULL,
    end_date date NOT NULL
);

CREATE TABLE products (
    id uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    name text NOT NULL,
    finished boolean NOT NULL DEFAULT false,
    stock_unit text NOT NULL DEFAULT 'PALLET',
    old_stock_days integer NOT NULL DEFAULT 0
);

CREATE TABLE consignments (
    id uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    supplier_id uuid NOT NULL REFERENCES suppliers,
    consignment_date date NOT NULL,
    complete boolean NOT NULL DEFAULT false
);

CREATE TABLE production_orders (
    id uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    order_date date NOT NULL,
    complete boolean NOT NULL DEFAULT false
);

CREATE TABLE sales_order_headers (
    id uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    order_date date NOT NULL,
    complete boolean NOT NULL DEFAULT false
);

CREATE TABLE pallets (
    id uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    pallet_number text NOT NULL,
    product_id uuid NOT NULL REFERENCES products,
    consignment_id uuid REFERENCES consignments,
    production_order_id uuid REFERENCES production_orders,
    sales_order_id uuid REFERENCES sales_order_headers,
    quantity integer NOT NULL,
    created_date timestamp NOT NULL,
    received_date timestamp,
    on_stock boolean NOT NULL DEFAULT true,
    second_class boolean NOT NULL DEFAULT false,
    qa_status text CHECK (qa_status IN ('GREEN', 'AMBER', 'RED')),
    qa_checked timestamp,
    next_qa_check timestamp
);

CREATE TABLE facility_checks (
    id uuid PRIMARY KEY DEFAULT gen_random_uuid(),
    facility text NOT NULL,
    check_name text NOT NULL,
    next_due timestamp NOT NULL
);

INSERT INTO settings (name, value) VALUES ('Database_Version', '1.0');
