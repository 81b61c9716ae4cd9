-- Tables of the e-claim remittance page (PostgreSQL).

CREATE TABLE eclaim_settings (
    param_name  varchar(50) PRIMARY KEY,
    param_value varchar(200)
);

CREATE TABLE hospital (
    hoc_code     varchar(10) PRIMARY KEY,
    hoc_name     varchar(100) NOT NULL,
    head1        varchar(200),
    hoc_phone    varchar(50),
    hoc_senderid varchar(20)
);

CREATE TABLE app_user (
    user_code varchar(20) PRIMARY KEY,
    user_name varchar(100) NOT NULL
);

CREATE TABLE payer (
    payer_code varchar(20) PRIMARY KEY,
    payer_name varchar(100) NOT NULL,
    payer_type varchar(10) NOT NULL CHECK (payer_type IN ('TPA', 'INSURANCE'))
);

CREATE TABLE denial_code (
    denial_code varchar(20) PRIMARY KEY,
    description varchar(200) NOT NULL
);

CREATE TABLE submitted_claim (
    hoc_code  varchar(10) NOT NULL REFERENCES hospital,
    claim_id  varchar(50) NOT NULL,
    module    varchar(10) NOT NULL,
    bill_no   varchar(30) NOT NULL,
    bill_date date NOT NULL,
    PRIMARY KEY (hoc_code, claim_id)
);

CREATE TABLE remittance (
    rem_no      serial PRIMARY KEY,
    file_name   varchar(200) NOT NULL,
    sender_id   varchar(20) NOT NULL,
    receiver_id varchar(20) NOT NULL,
    trans_date  timestamp NOT NULL,
    rec_count   integer NOT NULL,
    hoc_code    varchar(10) NOT NULL REFERENCES hospital,
    user_code   varchar(20),
    upload_time timestamp NOT NULL DEFAULT now(),
    UNIQUE (sender_id, file_name)
);

CREATE TABLE remittance_line (
    line_no           serial PRIMARY KEY,
    rem_no            integer NOT NULL REFERENCES remittance,
    claim_id          varchar(50) NOT NULL,
    payment_reference varchar(50),
    activity_code     varchar(30),
    net               numeric(12, 2) NOT NULL DEFAULT 0,
    payment_amount    numeric(12, 2) NOT NULL DEFAULT 0,
    denial_code       varchar(20)
);
