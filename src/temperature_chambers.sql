-- The MES table in which AgingForm stores each aging run's result (PostgreUpdateReg, and Button2's
-- test row). Its columns are those the INSERTs name.
CREATE TABLE IF NOT EXISTS temperature_chambers (
    jig_num text,
    jig_ch text,
    test_date text,
    start_time text,
    run_time text,
    end_time text,
    div_num text,
    cart_num text,
    test_result text,
    limit_div_temp text,
    limit_cart_temp text,
    limit_shot text,
    divtemp_start text,
    carttemp_start text,
    divtemp_end text,
    carttemp_end text,
    run_shot text,
    error_code text,
    created_at timestamp,
    updated_at timestamp
);
